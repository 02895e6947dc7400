' Each remote operation here gets a blocking function, two asynchronous overloads and a completion
' handler, all built on the SOAP plumbing inherited from SoapHttpClientProtocol. On the blocking
' path, the arguments are packed into an object array and passed to the base Invoke, which sends
' the request and parses the reply. Element zero of the returned array is then cast to a DataSet.
' On the asynchronous path, the short overload forwards with a Nothing state, and the long
' overload creates a per-operation callback delegate on first use and caches it in an instance
' field before calling InvokeAsync. When the reply arrives, that callback wraps the outcome in a
' typed event-args object and raises the matching Completed event, but only if something has
' subscribed to it.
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
        ''' The base class runs this when an asynchronous ProductSynchronizing call finishes. The
        ''' ProductSynchronizingCompletedEvent field is the delegate VB keeps behind the
        ''' ProductSynchronizingCompleted event, and it is Nothing while no handler is attached. The
        ''' test therefore skips building event args that nobody would receive.
        ''' </summary>
        Private Sub OnProductSynchronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSynchronizingCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object, so
                ' this cast recovers Results, Error, Cancelled and UserState from it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values pass through unchanged, so a failed or cancelled call still
                ' raises the event. Subscribers have to look at Error and Cancelled themselves.
                RaiseEvent ProductSynchronizingCompleted(Me, New ProductSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string in the attribute becomes the SOAPAction header. Literal use with the
        ''' Wrapped style puts the request body in a single element named after this method, with
        ''' one child element per parameter, named exactly as the VB parameters are. Renaming a
        ''' parameter or the method therefore changes the XML the server receives. The call blocks
        ''' the calling thread until a reply or an exception comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Cv2AvsCheckResultList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cv2AvsCheckResultList(ByVal Cv2AvsCheckResultID As Integer, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Invoke finds the operation by this name string and matches the array to that
            ' method's parameters by position. The string must equal the method name, and the
            ' order Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode must follow the
            ' signature exactly.
            Dim results() As Object = Me.Invoke("Cv2AvsCheckResultList", New Object() {Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode})
            ' Invoke returns the return value first, followed by any ByRef outputs. There are none
            ' here, so the array has one element. A nil response element comes back as Nothing,
            ' and CType passes Nothing through without throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the Completed event reports UserState as Nothing,
        ''' and overlapping calls cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub Cv2AvsCheckResultListAsync(ByVal Cv2AvsCheckResultID As Integer, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal DealerCode As String)
            Me.Cv2AvsCheckResultListAsync(Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode, Nothing)
        End Sub
        
        Public Overloads Sub Cv2AvsCheckResultListAsync(ByVal Cv2AvsCheckResultID As Integer, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and stored in this
            ' field. Every later call reuses it instead of allocating a new delegate.
            If (Me.Cv2AvsCheckResultListOperationCompleted Is Nothing) Then
                Me.Cv2AvsCheckResultListOperationCompleted = AddressOf Me.OnCv2AvsCheckResultListOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class posts the completion back through the
            ' synchronization context that is current at this call, so when the call is started
            ' from a UI thread, the handler and the event it raises run on that UI thread. The
            ' argument array has to match the synchronous signature's order, just as it does for
            ' Invoke.
            Me.InvokeAsync("Cv2AvsCheckResultList", New Object() {Cv2AvsCheckResultID, CustomerID, SaleOrderID, DealerCode}, Me.Cv2AvsCheckResultListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Cv2AvsCheckResultList. It stays silent when no
        ''' Cv2AvsCheckResultListCompleted handler is attached, and otherwise forwards the raw
        ''' result, the error, the cancel flag and the caller's state.
        ''' </summary>
        Private Sub OnCv2AvsCheckResultListOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cv2AvsCheckResultListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cv2AvsCheckResultListCompleted(Me, New Cv2AvsCheckResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet together with a dealer code and gets a DataSet back. DataSet writes its
        ''' own XML, including schema and row states, so rows marked as added, modified or deleted
        ''' reach the server with those states intact. Changing the second parameter's name from
        ''' DealerCode would rename its element on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Cv2AvsCheckResultSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cv2AvsCheckResultSave(ByVal dsChanges As System.Data.DataSet, ByVal DealerCode As String) As System.Data.DataSet
            ' Two-slot array, with the DataSet first and the dealer code second, in the same order
            ' as the signature.
            Dim results() As Object = Me.Invoke("Cv2AvsCheckResultSave", New Object() {dsChanges, DealerCode})
            ' The single return value sits at index zero and is cast back to a DataSet. A nil
            ' reply yields Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with no user state.
        ''' </summary>
        Public Overloads Sub Cv2AvsCheckResultSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DealerCode As String)
            Me.Cv2AvsCheckResultSaveAsync(dsChanges, DealerCode, Nothing)
        End Sub
        
        Public Overloads Sub Cv2AvsCheckResultSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazily binds the shared callback for this operation, once per client instance.
            If (Me.Cv2AvsCheckResultSaveOperationCompleted Is Nothing) Then
                Me.Cv2AvsCheckResultSaveOperationCompleted = AddressOf Me.OnCv2AvsCheckResultSaveOperationCompleted
            End If
            ' Starts the save without blocking. The result arrives only through
            ' Cv2AvsCheckResultSaveCompleted, so a caller that attaches no handler never sees the
            ' returned DataSet or any error.
            Me.InvokeAsync("Cv2AvsCheckResultSave", New Object() {dsChanges, DealerCode}, Me.Cv2AvsCheckResultSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Cv2AvsCheckResultSaveCompleted with the base class's results array, error, cancel
        ''' flag and user state, but only when a handler is attached.
        ''' </summary>
        Private Sub OnCv2AvsCheckResultSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cv2AvsCheckResultSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cv2AvsCheckResultSaveCompleted(Me, New Cv2AvsCheckResultSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the two operations above, this one names its dealer parameter strDealerCode.
        ''' Since element names come from parameter names, the two spellings produce different XML
        ''' and cannot be swapped. Name and Description travel as strings next to the integer ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReplenishingFormulaList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReplenishingFormulaList(ByVal ReplenishingFormulaID As Integer, ByVal Name As String, ByVal Description As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positional order is ID, Name, Description, dealer code. Because Name and Description
            ' are both strings, swapping them raises no type error and would silently send each
            ' value under the other's element.
            Dim results() As Object = Me.Invoke("ReplenishingFormulaList", New Object() {ReplenishingFormulaID, Name, Description, strDealerCode})
            ' Index zero holds the DataSet from the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ReplenishingFormulaListAsync(ByVal ReplenishingFormulaID As Integer, ByVal Name As String, ByVal Description As String, ByVal strDealerCode As String)
            Me.ReplenishingFormulaListAsync(ReplenishingFormulaID, Name, Description, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReplenishingFormulaListAsync(ByVal ReplenishingFormulaID As Integer, ByVal Name As String, ByVal Description As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate only if an earlier asynchronous call has not already
            ' done so.
            If (Me.ReplenishingFormulaListOperationCompleted Is Nothing) Then
                Me.ReplenishingFormulaListOperationCompleted = AddressOf Me.OnReplenishingFormulaListOperationCompleted
            End If
            ' The four values go out in the same order as the synchronous call, and the cached
            ' delegate receives the outcome.
            Me.InvokeAsync("ReplenishingFormulaList", New Object() {ReplenishingFormulaID, Name, Description, strDealerCode}, Me.ReplenishingFormulaListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion arguments into
        ''' ReplenishingFormulaListCompletedEventArgs for any subscribers.
        ''' </summary>
        Private Sub OnReplenishingFormulaListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReplenishingFormulaListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReplenishingFormulaListCompleted(Me, New ReplenishingFormulaListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the dsChanges DataSet with its row states and returns whatever DataSet the
        ''' response carries. The shape mirrors Cv2AvsCheckResultSave, but the parameter is spelled
        ''' strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReplenishingFormulaSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReplenishingFormulaSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array order is DataSet first, then dealer code.
            Dim results() As Object = Me.Invoke("ReplenishingFormulaSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Omits the user state by passing Nothing.
        ''' </summary>
        Public Overloads Sub ReplenishingFormulaSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ReplenishingFormulaSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReplenishingFormulaSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds OnReplenishingFormulaSaveOperationCompleted once and reuses it afterwards.
            If (Me.ReplenishingFormulaSaveOperationCompleted Is Nothing) Then
                Me.ReplenishingFormulaSaveOperationCompleted = AddressOf Me.OnReplenishingFormulaSaveOperationCompleted
            End If
            ' Non-blocking version of the save. The outcome arrives only through
            ' ReplenishingFormulaSaveCompleted.
            Me.InvokeAsync("ReplenishingFormulaSave", New Object() {dsChanges, strDealerCode}, Me.ReplenishingFormulaSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completed save to ReplenishingFormulaSaveCompleted handlers, and does
        ''' nothing when none are attached.
        ''' </summary>
        Private Sub OnReplenishingFormulaSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReplenishingFormulaSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReplenishingFormulaSaveCompleted(Me, New ReplenishingFormulaSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The dealer code comes first here and the integer ID second, the reverse of most
        ''' neighbouring calls. Because the Wrapped style names each child element after its
        ''' parameter, the order also fixes the element sequence in the request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusConnectionTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusConnectionTypeList(ByVal strDealerCode As String, ByVal iVolumeBonusConnectionTypeID As Integer) As System.Data.DataSet
            ' The array must keep the string-then-integer order. With Option Strict Off, a swapped
            ' order would still compile, and it would fail only when serialization met a string in
            ' an integer slot.
            Dim results() As Object = Me.Invoke("VolumeBonusConnectionTypeList", New Object() {strDealerCode, iVolumeBonusConnectionTypeID})
            ' Returns the first response value as a DataSet, which is Nothing if the reply element
            ' was empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub VolumeBonusConnectionTypeListAsync(ByVal strDealerCode As String, ByVal iVolumeBonusConnectionTypeID As Integer)
            Me.VolumeBonusConnectionTypeListAsync(strDealerCode, iVolumeBonusConnectionTypeID, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusConnectionTypeListAsync(ByVal strDealerCode As String, ByVal iVolumeBonusConnectionTypeID As Integer, ByVal userState As Object)
            ' Sets up the reusable completion callback on first use.
            If (Me.VolumeBonusConnectionTypeListOperationCompleted Is Nothing) Then
                Me.VolumeBonusConnectionTypeListOperationCompleted = AddressOf Me.OnVolumeBonusConnectionTypeListOperationCompleted
            End If
            ' Starts the request asynchronously and routes the reply to
            ' VolumeBonusConnectionTypeListCompleted through the cached callback.
            Me.InvokeAsync("VolumeBonusConnectionTypeList", New Object() {strDealerCode, iVolumeBonusConnectionTypeID}, Me.VolumeBonusConnectionTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises VolumeBonusConnectionTypeListCompleted only if a handler is subscribed.
        ''' </summary>
        Private Sub OnVolumeBonusConnectionTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusConnectionTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusConnectionTypeListCompleted(Me, New VolumeBonusConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a network ID and a dealer code and returns the response DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrix", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusMatrix(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array order is network ID, then dealer code.
            Dim results() As Object = Me.Invoke("VolumeBonusMatrix", New Object() {iNetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form that leaves the user state as Nothing.
        ''' </summary>
        Public Overloads Sub VolumeBonusMatrixAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusMatrixAsync(iNetworkID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusMatrixAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once per instance.
            If (Me.VolumeBonusMatrixOperationCompleted Is Nothing) Then
                Me.VolumeBonusMatrixOperationCompleted = AddressOf Me.OnVolumeBonusMatrixOperationCompleted
            End If
            ' Starts the call without blocking. Completion comes back on the synchronization
            ' context captured here.
            Me.InvokeAsync("VolumeBonusMatrix", New Object() {iNetworkID, strDealerCode}, Me.VolumeBonusMatrixOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completed VolumeBonusMatrix call for VolumeBonusMatrixCompleted subscribers.
        ''' </summary>
        Private Sub OnVolumeBonusMatrixOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusMatrixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusMatrixCompleted(Me, New VolumeBonusMatrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same layout as VolumeBonusMatrix, an integer followed by a dealer code, but the integer
        ''' element is named iVBMatrixID, so the two operations are not interchangeable on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrixList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusMatrixList(ByVal iVBMatrixID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array order is the matrix ID, then the dealer code.
            Dim results() As Object = Me.Invoke("VolumeBonusMatrixList", New Object() {iVBMatrixID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub VolumeBonusMatrixListAsync(ByVal iVBMatrixID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusMatrixListAsync(iVBMatrixID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusMatrixListAsync(ByVal iVBMatrixID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the shared completion callback.
            If (Me.VolumeBonusMatrixListOperationCompleted Is Nothing) Then
                Me.VolumeBonusMatrixListOperationCompleted = AddressOf Me.OnVolumeBonusMatrixListOperationCompleted
            End If
            ' Asynchronous send. The reply is delivered through VolumeBonusMatrixListCompleted.
            Me.InvokeAsync("VolumeBonusMatrixList", New Object() {iVBMatrixID, strDealerCode}, Me.VolumeBonusMatrixListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises VolumeBonusMatrixListCompleted only if a handler exists.
        ''' </summary>
        Private Sub OnVolumeBonusMatrixListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusMatrixListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusMatrixListCompleted(Me, New VolumeBonusMatrixListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a DataSet of changes along with the dealer code and returns the DataSet from the
        ''' reply. Row states travel inside the DataSet's own XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrixSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusMatrixSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet goes first and the dealer code second.
            Dim results() As Object = Me.Invoke("VolumeBonusMatrixSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without a user state.
        ''' </summary>
        Public Overloads Sub VolumeBonusMatrixSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.VolumeBonusMatrixSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusMatrixSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the completion delegate on first asynchronous use.
            If (Me.VolumeBonusMatrixSaveOperationCompleted Is Nothing) Then
                Me.VolumeBonusMatrixSaveOperationCompleted = AddressOf Me.OnVolumeBonusMatrixSaveOperationCompleted
            End If
            ' Starts the save asynchronously. A caller that needs the returned DataSet has to
            ' subscribe to VolumeBonusMatrixSaveCompleted before starting the call.
            Me.InvokeAsync("VolumeBonusMatrixSave", New Object() {dsChanges, strDealerCode}, Me.VolumeBonusMatrixSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completed save to VolumeBonusMatrixSaveCompleted subscribers.
        ''' </summary>
        Private Sub OnVolumeBonusMatrixSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusMatrixSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusMatrixSaveCompleted(Me, New VolumeBonusMatrixSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four integer IDs plus a dealer code. The accelerator ID comes before the network ID
        ''' here, while VolumeBonusListForAcceleratorAndNetwork takes the network ID first. Both are
        ''' Integer, so a mix-up compiles and serializes without complaint.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusMatrixValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusMatrixValidation(ByVal iAcceleratorID As Integer, ByVal iConnectionTypeID As Integer, ByVal iNetworkID As Integer, ByVal iVolumeBonusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The five-slot array runs accelerator, connection type, network, volume bonus, dealer
            ' code. For example, IDs 3, 1, 7 and 0 go out as elements with those values in that
            ' order.
            Dim results() As Object = Me.Invoke("VolumeBonusMatrixValidation", New Object() {iAcceleratorID, iConnectionTypeID, iNetworkID, iVolumeBonusID, strDealerCode})
            ' The single return value at index zero is the response DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all five values plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub VolumeBonusMatrixValidationAsync(ByVal iAcceleratorID As Integer, ByVal iConnectionTypeID As Integer, ByVal iNetworkID As Integer, ByVal iVolumeBonusID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusMatrixValidationAsync(iAcceleratorID, iConnectionTypeID, iNetworkID, iVolumeBonusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusMatrixValidationAsync(ByVal iAcceleratorID As Integer, ByVal iConnectionTypeID As Integer, ByVal iNetworkID As Integer, ByVal iVolumeBonusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion callback once for this operation.
            If (Me.VolumeBonusMatrixValidationOperationCompleted Is Nothing) Then
                Me.VolumeBonusMatrixValidationOperationCompleted = AddressOf Me.OnVolumeBonusMatrixValidationOperationCompleted
            End If
            ' The asynchronous array must repeat the synchronous order exactly, or the IDs land
            ' under the wrong element names.
            Me.InvokeAsync("VolumeBonusMatrixValidation", New Object() {iAcceleratorID, iConnectionTypeID, iNetworkID, iVolumeBonusID, strDealerCode}, Me.VolumeBonusMatrixValidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises VolumeBonusMatrixValidationCompleted for subscribers and stays silent otherwise.
        ''' </summary>
        Private Sub OnVolumeBonusMatrixValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusMatrixValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusMatrixValidationCompleted(Me, New VolumeBonusMatrixValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the network ID comes before the accelerator ID, then the dealer code, and each
        ''' value is carried under the element named after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusListForAcceleratorAndNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusListForAcceleratorAndNetwork(ByVal iNetworkID As Integer, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array order is network, accelerator, dealer code, matching the signature.
            Dim results() As Object = Me.Invoke("VolumeBonusListForAcceleratorAndNetwork", New Object() {iNetworkID, iAcceleratorID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub VolumeBonusListForAcceleratorAndNetworkAsync(ByVal iNetworkID As Integer, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusListForAcceleratorAndNetworkAsync(iNetworkID, iAcceleratorID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusListForAcceleratorAndNetworkAsync(ByVal iNetworkID As Integer, ByVal iAcceleratorID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the cached completion delegate on first use.
            If (Me.VolumeBonusListForAcceleratorAndNetworkOperationCompleted Is Nothing) Then
                Me.VolumeBonusListForAcceleratorAndNetworkOperationCompleted = AddressOf Me.OnVolumeBonusListForAcceleratorAndNetworkOperationCompleted
            End If
            ' Non-blocking request. Its outcome arrives through
            ' VolumeBonusListForAcceleratorAndNetworkCompleted.
            Me.InvokeAsync("VolumeBonusListForAcceleratorAndNetwork", New Object() {iNetworkID, iAcceleratorID, strDealerCode}, Me.VolumeBonusListForAcceleratorAndNetworkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome for VolumeBonusListForAcceleratorAndNetworkCompleted handlers, if any
        ''' are attached.
        ''' </summary>
        Private Sub OnVolumeBonusListForAcceleratorAndNetworkOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusListForAcceleratorAndNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusListForAcceleratorAndNetworkCompleted(Me, New VolumeBonusListForAcceleratorAndNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is spelled VolumeBonusCaculateNetworkList, and it must stay that way
        ''' in the attribute, the method name and the Invoke string alike. Year and month travel as
        ''' plain integers with no check on the client, so a month of 13 or 0 reaches the server
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateNetworkList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusCaculateNetworkList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array order is year, month, dealer code.
            Dim results() As Object = Me.Invoke("VolumeBonusCaculateNetworkList", New Object() {Year, month, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub VolumeBonusCaculateNetworkListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusCaculateNetworkListAsync(Year, month, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub VolumeBonusCaculateNetworkListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets up the reusable callback the first time the asynchronous form is used.
            If (Me.VolumeBonusCaculateNetworkListOperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculateNetworkListOperationCompleted = AddressOf Me.OnVolumeBonusCaculateNetworkListOperationCompleted
            End If
            ' Starts the request without blocking. The result is raised through
            ' VolumeBonusCaculateNetworkListCompleted.
            Me.InvokeAsync("VolumeBonusCaculateNetworkList", New Object() {Year, month, strDealerCode}, Me.VolumeBonusCaculateNetworkListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises VolumeBonusCaculateNetworkListCompleted only when a handler is subscribed.
        ''' </summary>
        Private Sub OnVolumeBonusCaculateNetworkListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculateNetworkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusCaculateNetworkListCompleted(Me, New VolumeBonusCaculateNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three inputs as VolumeBonusCaculateNetworkList, but bound to its own SOAPAction and
        ''' request element name. The attribute spans three lines through line continuations, and
        ''' those lines form a single attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkVolumeBonusCalculateNetworkDetailsList",  _
         RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
         ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkVolumeBonusCalculateNetworkDetailsList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Packs year, month and dealer code in signature order and blocks until the reply
            ' arrives.
            Dim results() As Object = Me.Invoke("NetworkVolumeBonusCalculateNetworkDetailsList", New Object() {Year, month, strDealerCode})
            ' Casts the first and only response value to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Calls the full overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub NetworkVolumeBonusCalculateNetworkDetailsListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String)
            Me.NetworkVolumeBonusCalculateNetworkDetailsListAsync(Year, month, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub NetworkVolumeBonusCalculateNetworkDetailsListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted the first
            ' time and reuses it on every later call.
            If (Me.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted Is Nothing) Then
                Me.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted = AddressOf Me.OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted
            End If
            ' Starts the request asynchronously. The base class calls the cached delegate once the
            ' reply, an error or a cancellation comes back.
            Me.InvokeAsync("NetworkVolumeBonusCalculateNetworkDetailsList", New Object() {Year, month, strDealerCode}, Me.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
