' Acts as a client proxy for a set of SOAP operations on handsets, tariffs and products. Each
' operation appears as a blocking function that calls Invoke and returns the first result, and as
' a pair of Async subs that call InvokeAsync and report back through a Completed event. The async
' path always runs in this order: the Async sub lazily stores a SendOrPostCallback in a private
' field, InvokeAsync calls it when the reply arrives, and the matching On...OperationCompleted
' handler wraps the InvokeCompletedEventArgs in an operation-specific args object and raises the
' event. Every call shares the connection settings inherited from SoapHttpClientProtocol, such as
' Url and Timeout. Every operation here also sends a dealer code string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion callback for HandsetTariffCombinationDetailsAsync. It stays Nothing
        ''' until the first async call, and that same delegate is then reused by every later call.
        ''' Overlapping requests therefore share one callback and are told apart only by their
        ''' userState.
        ''' </summary>
        Private HandsetTariffCombinationDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for HandsetTariffPriceDetailsAsync, created once and
        ''' then reused.
        ''' </summary>
        Private HandsetTariffPriceDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for HandsetTariffCashBackDetailsAsync, created once
        ''' and then reused.
        ''' </summary>
        Private HandsetTariffCashBackDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for HandsetTariffCommissionDetailsAsync, created once
        ''' and then reused.
        ''' </summary>
        Private HandsetTariffCommissionDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for HandsetCostDetailsAsync, created once and then
        ''' reused.
        ''' </summary>
        Private HandsetCostDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for HandsetTariffSaveAsync, created once and then
        ''' reused.
        ''' </summary>
        Private HandsetTariffSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for ProductCodeValidationAsync, created once and then
        ''' reused.
        ''' </summary>
        Private ProductCodeValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for ProductActiveUpdateAsync, created once and then
        ''' reused.
        ''' </summary>
        Private ProductActiveUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for ProductNameValidationAsync, created once and then
        ''' reused.
        ''' </summary>
        Private ProductNameValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for ProductSearchAsync, created once and then reused.
        ''' </summary>
        Private ProductSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for ProductSearchForProductSetupAsync. It is assigned on that
        ''' method's first call and points at OnProductSearchForProductSetupOperationCompleted.
        ''' </summary>
        Private ProductSearchForProductSetupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion handler for the HansetTariffInMetrix operation, with the name spelled as it
        ''' stands. InvokeAsync posts it through the AsyncOperation created for the call. It
        ''' therefore runs on the synchronization context that was current when the call started,
        ''' for example the UI thread in a forms application, not on the network thread.
        ''' </summary>
        Private Sub OnHansetTariffInMetrixOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing while no handler is attached. In that case
            ' the reply is discarded, and so is any error it carries, with no exception surfacing
            ' anywhere.
            If (Not (Me.HansetTariffInMetrixCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the state object here. Results
                ' holds the deserialized return values, Error holds a SOAP fault or transport
                ' exception, and Cancelled is set when CancelAsync was called with this call's
                ' userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are handed on unchanged and in constructor order, so subscribers
                ' see exactly what the base class reported, including a failed call.
                RaiseEvent HansetTariffInMetrixCompleted(Me, New HansetTariffInMetrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped style puts every parameter in one request element named
        ''' after the operation, each as a child element named after its VB parameter. Renaming a
        ''' parameter therefore changes the XML sent. HandsetIDList and TariffIDList each go out as
        ''' a single string, with no splitting done on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCombinationDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffCombinationDetails(ByVal HandsetIDList As String, ByVal TariffIDList As String, ByVal bFuture As Boolean, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault is thrown as
            ' a SoapException and a network failure as a WebException. The seven values follow the
            ' signature order, so swapping HandsetIDList and TariffIDList here would send each
            ' list under the other element's name without any compile error.
            Dim results() As Object = Me.Invoke("HandsetTariffCombinationDetails", New Object() {HandsetIDList, TariffIDList, bFuture, SupplierID, CountryID, DateTime, strDealerCode})
            ' For a wrapped response the return value is element 0 of results. CType of Nothing to
            ' DataSet yields Nothing, so an empty or nil response reaches the caller as Nothing
            ' rather than as an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Overlapping calls made this way cannot be told apart in
        ''' the Completed event, and they cannot be cancelled one by one.
        ''' </summary>
        Public Overloads Sub HandsetTariffCombinationDetailsAsync(ByVal HandsetIDList As String, ByVal TariffIDList As String, ByVal bFuture As Boolean, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal DateTime As Date, ByVal strDealerCode As String)
            Me.HandsetTariffCombinationDetailsAsync(HandsetIDList, TariffIDList, bFuture, SupplierID, CountryID, DateTime, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels untouched to the Completed event's UserState. It is also the key
        ''' CancelAsync uses to find and cancel this specific call.
        ''' </summary>
        Public Overloads Sub HandsetTariffCombinationDetailsAsync(ByVal HandsetIDList As String, ByVal TariffIDList As String, ByVal bFuture As Boolean, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal DateTime As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creating the delegate only on the first call avoids allocating a new callback on
            ' every request. The field never changes once it is set.
            If (Me.HandsetTariffCombinationDetailsOperationCompleted Is Nothing) Then
                Me.HandsetTariffCombinationDetailsOperationCompleted = AddressOf Me.OnHandsetTariffCombinationDetailsOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the server. Failures do not throw
            ' here: they arrive later in the Completed event's Error property.
            Me.InvokeAsync("HandsetTariffCombinationDetails", New Object() {HandsetIDList, TariffIDList, bFuture, SupplierID, CountryID, DateTime, strDealerCode}, Me.HandsetTariffCombinationDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the caller's synchronization context once the combination-details reply or
        ''' failure is known.
        ''' </summary>
        Private Sub OnHandsetTariffCombinationDetailsOperationCompleted(ByVal arg As Object)
            ' No handler attached means the reply is silently dropped. Subscribe before calling
            ' the Async sub so that a fast reply is not missed.
            If (Not (Me.HandsetTariffCombinationDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object carries the untouched Results array, in which element 0 is
                ' the DataSet returned by the service.
                RaiseEvent HandsetTariffCombinationDetailsCompleted(Me, New HandsetTariffCombinationDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as the combination call except that HandsetID and TariffID are single
        ''' integers, and an extra bLatest flag follows CountryID. The parameter named DateTime has
        ''' type Date and is serialized as an xs:dateTime value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffPriceDetails(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positions matter: bFuture comes first here, unlike in
            ' HandsetTariffCombinationDetails, where the two list strings come first.
            Dim results() As Object = Me.Invoke("HandsetTariffPriceDetails", New Object() {bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so overlapping price requests cannot be distinguished
        ''' in the event.
        ''' </summary>
        Public Overloads Sub HandsetTariffPriceDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String)
            Me.HandsetTariffPriceDetailsAsync(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keep the argument order identical to the synchronous HandsetTariffPriceDetails, because
        ''' InvokeAsync maps the array onto that method's parameters.
        ''' </summary>
        Public Overloads Sub HandsetTariffPriceDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffPriceDetailsOperationCompleted Is Nothing) Then
                Me.HandsetTariffPriceDetailsOperationCompleted = AddressOf Me.OnHandsetTariffPriceDetailsOperationCompleted
            End If
            ' The operation name string selects the SOAP action and schema used for serialization,
            ' so it must stay equal to the synchronous method's name.
            Me.InvokeAsync("HandsetTariffPriceDetails", New Object() {bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode}, Me.HandsetTariffPriceDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Posted back on the caller's context when the price-details call finishes, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnHandsetTariffPriceDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffPriceDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results element 0 holds the price DataSet. On error the Results array is not
                ' expected to contain a usable value.
                RaiseEvent HandsetTariffPriceDetailsCompleted(Me, New HandsetTariffPriceDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Signature and argument order are identical to HandsetTariffPriceDetails. On the wire,
        ''' the two calls differ only in the SOAP action and the operation name string. Copying one
        ''' into the other without changing both would silently call the wrong operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCashBackDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffCashBackDetails(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same seven values, in the same order as the price call, under the cash-back
            ' operation name.
            Dim results() As Object = Me.Invoke("HandsetTariffCashBackDetails", New Object() {bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, for callers that track only one cash-back request at a
        ''' time.
        ''' </summary>
        Public Overloads Sub HandsetTariffCashBackDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String)
            Me.HandsetTariffCashBackDetailsAsync(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, so completions of cash-back and price requests never share
        ''' a handler even though their signatures match.
        ''' </summary>
        Public Overloads Sub HandsetTariffCashBackDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffCashBackDetailsOperationCompleted Is Nothing) Then
                Me.HandsetTariffCashBackDetailsOperationCompleted = AddressOf Me.OnHandsetTariffCashBackDetailsOperationCompleted
            End If
            ' Dispatches under the cash-back operation name; the reply comes back through
            ' OnHandsetTariffCashBackDetailsOperationCompleted.
            Me.InvokeAsync("HandsetTariffCashBackDetails", New Object() {bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode}, Me.HandsetTariffCashBackDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished cash-back call in its typed args and raises the event only when
        ''' someone is listening.
        ''' </summary>
        Private Sub OnHandsetTariffCashBackDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffCashBackDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffCashBackDetailsCompleted(Me, New HandsetTariffCashBackDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from the price and cash-back calls by a SupplierID placed between CountryID and
        ''' bLatest. The eight values must keep that position in both the sync and the async arrays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCommissionDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffCommissionDetails(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The integer arguments here are CountryID followed by SupplierID, so putting them in
            ' the wrong order would still compile and serialize but would send each ID under the
            ' other element's name.
            Dim results() As Object = Me.Invoke("HandsetTariffCommissionDetails", New Object() {bFuture, HandsetID, TariffID, CountryID, SupplierID, bLatest, DateTime, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub HandsetTariffCommissionDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String)
            Me.HandsetTariffCommissionDetailsAsync(bFuture, HandsetID, TariffID, CountryID, SupplierID, bLatest, DateTime, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order matches the synchronous method, SupplierID included, because
        ''' serialization follows that method's parameter list.
        ''' </summary>
        Public Overloads Sub HandsetTariffCommissionDetailsAsync(ByVal bFuture As Boolean, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal bLatest As Boolean, ByVal DateTime As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffCommissionDetailsOperationCompleted Is Nothing) Then
                Me.HandsetTariffCommissionDetailsOperationCompleted = AddressOf Me.OnHandsetTariffCommissionDetailsOperationCompleted
            End If
            ' Starts the commission call; the reply is delivered through the cached callback.
            Me.InvokeAsync("HandsetTariffCommissionDetails", New Object() {bFuture, HandsetID, TariffID, CountryID, SupplierID, bLatest, DateTime, strDealerCode}, Me.HandsetTariffCommissionDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises HandsetTariffCommissionDetailsCompleted with the untouched Results, Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Private Sub OnHandsetTariffCommissionDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffCommissionDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffCommissionDetailsCompleted(Me, New HandsetTariffCommissionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The smallest request in this group: a handset, a country and the dealer code, with no
        ''' tariff or date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetCostDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetCostDetails(ByVal HandsetID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values in signature order: HandsetID, CountryID, strDealerCode.
            Dim results() As Object = Me.Invoke("HandsetCostDetails", New Object() {HandsetID, CountryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub HandsetCostDetailsAsync(ByVal HandsetID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.HandsetCostDetailsAsync(HandsetID, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the cost-details callback, then starts the request.
        ''' </summary>
        Public Overloads Sub HandsetCostDetailsAsync(ByVal HandsetID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetCostDetailsOperationCompleted Is Nothing) Then
                Me.HandsetCostDetailsOperationCompleted = AddressOf Me.OnHandsetCostDetailsOperationCompleted
            End If
            ' Returns immediately. The cost DataSet arrives later as Results element 0 of the
            ' event args.
            Me.InvokeAsync("HandsetCostDetails", New Object() {HandsetID, CountryID, strDealerCode}, Me.HandsetCostDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the reply if no handler is attached to HandsetCostDetailsCompleted.
        ''' </summary>
        Private Sub OnHandsetCostDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetCostDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetCostDetailsCompleted(Me, New HandsetCostDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three DataSets in one request. Each is written into the request as XML, so the
        ''' message size grows with the rows and tables in all three. A Nothing DataSet is sent as a
        ''' nil element rather than causing a failure on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffSave(ByVal DSPrice As System.Data.DataSet, ByVal DSCommission As System.Data.DataSet, ByVal DSCostPrice As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order DSPrice, DSCommission, DSCostPrice must match the signature. All three
            ' share one type, so a swap would compile and run but would send each set under the
            ' wrong element name.
            Dim results() As Object = Me.Invoke("HandsetTariffSave", New Object() {DSPrice, DSCommission, DSCostPrice, strDealerCode})
            ' The service answers with a DataSet rather than a flag, so callers read any save
            ' outcome from its contents.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub HandsetTariffSaveAsync(ByVal DSPrice As System.Data.DataSet, ByVal DSCommission As System.Data.DataSet, ByVal DSCostPrice As System.Data.DataSet, ByVal strDealerCode As String)
            Me.HandsetTariffSaveAsync(DSPrice, DSCommission, DSCostPrice, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSets are serialized when the request is sent, not when this sub is called.
        ''' Changing them after this call may therefore affect what gets sent.
        ''' </summary>
        Public Overloads Sub HandsetTariffSaveAsync(ByVal DSPrice As System.Data.DataSet, ByVal DSCommission As System.Data.DataSet, ByVal DSCostPrice As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffSaveOperationCompleted Is Nothing) Then
                Me.HandsetTariffSaveOperationCompleted = AddressOf Me.OnHandsetTariffSaveOperationCompleted
            End If
            ' Starts the save without blocking; success or failure is reported only through
            ' HandsetTariffSaveCompleted.
            Me.InvokeAsync("HandsetTariffSave", New Object() {DSPrice, DSCommission, DSCostPrice, strDealerCode}, Me.HandsetTariffSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is attached, a failed save goes unnoticed because the Error value is
        ''' never read.
        ''' </summary>
        Private Sub OnHandsetTariffSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffSaveCompleted(Me, New HandsetTariffSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a product code together with a ProductID and returns the service's DataSet answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCodeValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCodeValidation(ByVal ProductCode As String, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values in signature order: ProductCode, ProductID, strDealerCode.
            Dim results() As Object = Me.Invoke("ProductCodeValidation", New Object() {ProductCode, ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ProductCodeValidationAsync(ByVal ProductCode As String, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.ProductCodeValidationAsync(ProductCode, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the code-validation callback, then dispatches the call.
        ''' </summary>
        Public Overloads Sub ProductCodeValidationAsync(ByVal ProductCode As String, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCodeValidationOperationCompleted Is Nothing) Then
                Me.ProductCodeValidationOperationCompleted = AddressOf Me.OnProductCodeValidationOperationCompleted
            End If
            ' The reply is posted back through OnProductCodeValidationOperationCompleted.
            Me.InvokeAsync("ProductCodeValidation", New Object() {ProductCode, ProductID, strDealerCode}, Me.ProductCodeValidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductCodeValidationCompleted only while the event has subscribers.
        ''' </summary>
        Private Sub OnProductCodeValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCodeValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCodeValidationCompleted(Me, New ProductCodeValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this group that returns a Boolean. It takes one DataSet plus the
        ''' dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductActiveUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductActiveUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Two values: the DataSet, then the dealer code.
            Dim results() As Object = Me.Invoke("ProductActiveUpdate", New Object() {ds, strDealerCode})
            ' The result is unboxed straight to Boolean. CType turns Nothing into False, so a
            ' missing value reads the same as a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ProductActiveUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductActiveUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the active-update callback, then dispatches the call.
        ''' </summary>
        Public Overloads Sub ProductActiveUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductActiveUpdateOperationCompleted Is Nothing) Then
                Me.ProductActiveUpdateOperationCompleted = AddressOf Me.OnProductActiveUpdateOperationCompleted
            End If
            ' In the async path, the Boolean comes back boxed in Results element 0 of the event
            ' args.
            Me.InvokeAsync("ProductActiveUpdate", New Object() {ds, strDealerCode}, Me.ProductActiveUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished active-update call and raises ProductActiveUpdateCompleted when it
        ''' has subscribers.
        ''' </summary>
        Private Sub OnProductActiveUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductActiveUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductActiveUpdateCompleted(Me, New ProductActiveUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors ProductCodeValidation with ProductName in place of ProductCode. The two differ
        ''' only in the operation name and in the first element's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductNameValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductNameValidation(ByVal ProductName As String, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values in signature order: ProductName, ProductID, strDealerCode.
            Dim results() As Object = Me.Invoke("ProductNameValidation", New Object() {ProductName, ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ProductNameValidationAsync(ByVal ProductName As String, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.ProductNameValidationAsync(ProductName, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own callback, separate from the code-validation one, even though the payload
        ''' shapes match.
        ''' </summary>
        Public Overloads Sub ProductNameValidationAsync(ByVal ProductName As String, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductNameValidationOperationCompleted Is Nothing) Then
                Me.ProductNameValidationOperationCompleted = AddressOf Me.OnProductNameValidationOperationCompleted
            End If
            ' Dispatches under the name-validation operation name.
            Me.InvokeAsync("ProductNameValidation", New Object() {ProductName, ProductID, strDealerCode}, Me.ProductNameValidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductNameValidationCompleted with the reply, or with the error, for any
        ''' attached handler.
        ''' </summary>
        Private Sub OnProductNameValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductNameValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductNameValidationCompleted(Me, New ProductNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ten search criteria are sent as separate elements. bActive is declared Integer, so it is
        ''' serialized as an int, unlike the Boolean IsActive of ProductSearchForProductSetup.
        ''' Changing its type would change the request schema.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearch(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Several adjacent string and integer arguments share a type, such as sName,
            ' sProductCode and sManufacturer, or iProductClassID and iProductCategoryID. A
            ' reordering would compile and send each value under the wrong element name.
            Dim results() As Object = Me.Invoke("ProductSearch", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ProductSearchAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal strDealerCode As String)
            Me.ProductSearchAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same ten arguments as the synchronous search, plus userState for telling calls apart and
        ''' for cancellation.
        ''' </summary>
        Public Overloads Sub ProductSearchAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchOperationCompleted Is Nothing) Then
                Me.ProductSearchOperationCompleted = AddressOf Me.OnProductSearchOperationCompleted
            End If
            ' The array must keep exactly the synchronous method's order for serialization to line
            ' up.
            Me.InvokeAsync("ProductSearch", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, strDealerCode}, Me.ProductSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductSearchCompleted for subscribers. Results element 0 holds the DataSet of
        ''' matches.
        ''' </summary>
        Private Sub OnProductSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchCompleted(Me, New ProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A second product search with a different filter set: a single SearchString, a Boolean
        ''' IsActive, and DepartmentID, ManufactureID, bShowAll and SiteID, which ProductSearch does
        ''' not take.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForProductSetup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchForProductSetup(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten values in signature order. SupplierID, ProductCategoryID, DepartmentID,
            ' ManufactureID and SiteID are all integers, so they must stay in this exact order.
            Dim results() As Object = Me.Invoke("ProductSearchForProductSetup", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ProductSearchForProductSetupAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.ProductSearchForProductSetupAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-callback pattern as the other operations; the callback it stores
        ''' targets OnProductSearchForProductSetupOperationCompleted.
        ''' </summary>
        Public Overloads Sub ProductSearchForProductSetupAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchForProductSetupOperationCompleted Is Nothing) Then
                Me.ProductSearchForProductSetupOperationCompleted = AddressOf Me.OnProductSearchForProductSetupOperationCompleted
            End If
            ' Dispatches the setup search asynchronously; the reply is routed through
            ' ProductSearchForProductSetupOperationCompleted.
            Me.InvokeAsync("ProductSearchForProductSetup", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, strDealerCode}, Me.ProductSearchForProductSetupOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
