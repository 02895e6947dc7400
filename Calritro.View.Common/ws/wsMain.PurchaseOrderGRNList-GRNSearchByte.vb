' Client proxy operations for a SOAP web service that works with goods received notes: listing
' them by purchase order or identifier, saving them with their detail lines, listing receivable
' products, updating invoice payment data, and searching. There are eleven operations, and each
' one is offered in three ways. A blocking function calls Invoke and casts the first result. Two
' Async overloads start InvokeAsync with a callback delegate that is created on first use. A
' private handler turns the framework's InvokeCompletedEventArgs into that operation's own
' completed event. Under Option Strict Off, VB allows implicit narrowing and late binding here,
' but the shown code converts its results explicitly with CType.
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
        ''' Completion callback for asynchronous PurchaseOrderGRNList calls. It stays Nothing until
        ''' the first PurchaseOrderGRNListAsync call creates it, and that same delegate is then
        ''' reused for later calls.
        ''' </summary>
        Private PurchaseOrderGRNListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GRNSaveByte. Like the other callback fields here, its Async overload sets
        ''' it on first use, and InvokeAsync reads it as the completion target.
        ''' </summary>
        Private GRNSaveByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveGRNInvoicePaymentUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNReceivableProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNDetailSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GRNSearchByGRNRefOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GRNSearchByte, handled the same way: it is assigned once and then shared by
        ''' every later asynchronous search of that kind.
        ''' </summary>
        Private GRNSearchByteOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderGRNList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderGRNList(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke serializes the two arguments, in this order, as a wrapped literal SOAP body
            ' and blocks until the response arrives. A SOAP fault or a transport failure comes out
            ' of this line as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("PurchaseOrderGRNList", New Object() {PurchaseOrderID, strDealerCode})
            ' Element 0 of the result array holds the operation's return value. CType throws
            ' InvalidCastException if that element is some other type, and a Nothing result passes
            ' through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PurchaseOrderGRNListAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means the completed event's UserState cannot
            ' distinguish this call from other calls started the same way.
            Me.PurchaseOrderGRNListAsync(PurchaseOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PurchaseOrderGRNListAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily so that a new one is not allocated per call; later
            ' calls reuse the stored instance.
            If (Me.PurchaseOrderGRNListOperationCompleted Is Nothing) Then
                Me.PurchaseOrderGRNListOperationCompleted = AddressOf Me.OnPurchaseOrderGRNListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or an error arrives, the framework
            ' posts the callback with an InvokeCompletedEventArgs to the synchronization context
            ' captured when the call started, so a UI thread can safely touch controls in the
            ' event handler.
            Me.InvokeAsync("PurchaseOrderGRNList", New Object() {PurchaseOrderID, strDealerCode}, Me.PurchaseOrderGRNListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The framework passes the completion data as Object, so it must be cast to
        ''' InvokeCompletedEventArgs before Results, Error, Cancelled and UserState can be read.
        ''' </summary>
        Private Sub OnPurchaseOrderGRNListOperationCompleted(ByVal arg As Object)
            ' PurchaseOrderGRNListCompletedEvent is the hidden delegate field that VB creates for
            ' the PurchaseOrderGRNListCompleted event. When no handler is attached it is Nothing,
            ' and the finished response is dropped without being wrapped.
            If (Not (Me.PurchaseOrderGRNListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over unchanged, together with Error, Cancelled
                ' and UserState. A failed or cancelled call can therefore be reported through the
                ' event arguments instead of through a result.
                RaiseEvent PurchaseOrderGRNListCompleted(Me, New PurchaseOrderGRNListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNList(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' GRNID is sent as a plain Integer value, so a zero is transmitted as 0 rather than
            ' being left out of the request.
            Dim results() As Object = Me.Invoke("GRNList", New Object() {GRNID, strDealerCode})
            ' This follows the same rule as the other DataSet operations: the DataSet is element 0
            ' of the response array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNListAsync(ByVal GRNID As Integer, ByVal strDealerCode As String)
            ' Delegates to the three-argument overload with no user state.
            Me.GRNListAsync(GRNID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNListAsync(ByVal GRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigned on the first asynchronous GRNList call and kept for later ones.
            If (Me.GRNListOperationCompleted Is Nothing) Then
                Me.GRNListOperationCompleted = AddressOf Me.OnGRNListOperationCompleted
            End If
            ' The argument array must match the synchronous call's order, because the framework
            ' binds values to the service parameters by position.
            Me.InvokeAsync("GRNList", New Object() {GRNID, strDealerCode}, Me.GRNListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached to GRNListCompleted.
            If (Not (Me.GRNListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data so that handlers receive typed GRNList event
                ' arguments built from the same Results array.
                RaiseEvent GRNListCompleted(Me, New GRNListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNSave(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByRef sTrackableError As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the three DataSets, the caller's current sTrackableError and the dealer code.
            ' Because sTrackableError is declared ByRef, it travels as an in/out parameter: its
            ' value goes out with the request and a new value comes back in the response.
            Dim results() As Object = Me.Invoke("GRNSave", New Object() {dsChanges, dsReceivedGoods, dsPurchaseOrder, sTrackableError, strDealerCode})
            ' In the result array, index 0 is the return value and the out values follow in
            ' parameter order, so index 1 is the updated sTrackableError. It is written back to
            ' the caller's variable before the DataSet is returned. For example, after the call
            ' the caller's variable holds whatever string the service sent back, even if the
            ' returned DataSet is Nothing.
            sTrackableError = CType(results(1),String)
            ' The cast of the returned DataSet runs only after the ByRef value has already been
            ' copied back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
            ' The async form takes sTrackableError ByVal because the method returns before any
            ' response exists. The updated value reaches the caller only through the Results array
            ' carried by the completed event.
            Me.GRNSaveAsync(dsChanges, dsReceivedGoods, dsPurchaseOrder, sTrackableError, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on the first GRNSaveAsync call and reused afterwards.
            If (Me.GRNSaveOperationCompleted Is Nothing) Then
                Me.GRNSaveOperationCompleted = AddressOf Me.OnGRNSaveOperationCompleted
            End If
            ' The argument order here matches GRNSave exactly, including the outgoing
            ' sTrackableError in the fourth position.
            Me.InvokeAsync("GRNSave", New Object() {dsChanges, dsReceivedGoods, dsPurchaseOrder, sTrackableError, strDealerCode}, Me.GRNSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation, Results holds the returned DataSet at index 0 and the
                ' updated sTrackableError at index 1, so both travel inside the event arguments.
                RaiseEvent GRNSaveCompleted(Me, New GRNSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSaveByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNSaveByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByRef sTrackableError As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Because of the base64Binary attribute on the parameter, byteMergedData is written
            ' into the SOAP XML as base64 text. The return value is declared the same way, so it
            ' is decoded from base64 back into bytes.
            Dim results() As Object = Me.Invoke("GRNSaveByte", New Object() {byteMergedData, dsPurchaseOrder, sTrackableError, strDealerCode})
            ' As with GRNSave, index 1 of the response carries the updated sTrackableError, which
            ' is copied into the caller's variable.
            sTrackableError = CType(results(1),String)
            ' Returns the decoded bytes as they are; this method does nothing further to interpret
            ' them.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNSaveByteAsync(ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
            ' Forwards to the full overload with a Nothing user state.
            Me.GRNSaveByteAsync(byteMergedData, dsPurchaseOrder, sTrackableError, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNSaveByteAsync(ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is assigned once and reused by later GRNSaveByteAsync calls.
            If (Me.GRNSaveByteOperationCompleted Is Nothing) Then
                Me.GRNSaveByteOperationCompleted = AddressOf Me.OnGRNSaveByteOperationCompleted
            End If
            ' The byte array and the DataSet are serialized when the request is sent, so it is
            ' unwise to change them after this call but before completion.
            Me.InvokeAsync("GRNSaveByte", New Object() {byteMergedData, dsPurchaseOrder, sTrackableError, strDealerCode}, Me.GRNSaveByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNSaveByteOperationCompleted(ByVal arg As Object)
            ' With no GRNSaveByteCompleted handler attached, the result of the save is discarded
            ' silently.
            If (Not (Me.GRNSaveByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the returned byte array at index 0 and the updated
                ' sTrackableError at index 1.
                RaiseEvent GRNSaveByteCompleted(Me, New GRNSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveGRNInvoicePaymentUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveGRNInvoicePaymentUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends one DataSet of changes plus the dealer code, and returns the DataSet found at
            ' index 0 of the response.
            Dim results() As Object = Me.Invoke("SaveGRNInvoicePaymentUpdate", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveGRNInvoicePaymentUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload that starts the call with no user state.
            Me.SaveGRNInvoicePaymentUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveGRNInvoicePaymentUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on the first asynchronous call and kept in the field for reuse.
            If (Me.SaveGRNInvoicePaymentUpdateOperationCompleted Is Nothing) Then
                Me.SaveGRNInvoicePaymentUpdateOperationCompleted = AddressOf Me.OnSaveGRNInvoicePaymentUpdateOperationCompleted
            End If
            ' Uses the same argument order as the synchronous SaveGRNInvoicePaymentUpdate.
            Me.InvokeAsync("SaveGRNInvoicePaymentUpdate", New Object() {dsChanges, strDealerCode}, Me.SaveGRNInvoicePaymentUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveGRNInvoicePaymentUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveGRNInvoicePaymentUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Converts the completion data into the typed event for
                ' SaveGRNInvoicePaymentUpdate handlers.
                RaiseEvent SaveGRNInvoicePaymentUpdateCompleted(Me, New SaveGRNInvoicePaymentUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNReceivableProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNReceivableProductList(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments, including the bAll flag, are sent in this fixed order. Reordering
            ' the array without changing the service would bind the values to the wrong
            ' parameters, and no error would be raised when the types happen to match.
            Dim results() As Object = Me.Invoke("GRNReceivableProductList", New Object() {GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode})
            ' The returned DataSet is element 0, cast the same way as in the other list
            ' operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNReceivableProductListAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state to the six-argument overload.
            Me.GRNReceivableProductListAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNReceivableProductListAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created lazily, the first time GRNReceivableProductListAsync runs.
            If (Me.GRNReceivableProductListOperationCompleted Is Nothing) Then
                Me.GRNReceivableProductListOperationCompleted = AddressOf Me.OnGRNReceivableProductListOperationCompleted
            End If
            ' The argument array must keep the synchronous order: GRNID, bAll, iPurchaseOrderID,
            ' iSupplierID, strDealerCode.
            Me.InvokeAsync("GRNReceivableProductList", New Object() {GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode}, Me.GRNReceivableProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNReceivableProductListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNReceivableProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only if a handler is attached; it carries the Results array and any error
                ' from the call.
                RaiseEvent GRNReceivableProductListCompleted(Me, New GRNReceivableProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNDetailList(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both identifiers go out as Integer values next to the dealer code; the response's
            ' first element is the DataSet.
            Dim results() As Object = Me.Invoke("GRNDetailList", New Object() {iGRNID, iGRNDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNDetailListAsync(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String)
            ' Starts the detail list call without a user state.
            Me.GRNDetailListAsync(iGRNID, iGRNDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNDetailListAsync(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Set on first use so that repeated asynchronous detail lists share one delegate.
            If (Me.GRNDetailListOperationCompleted Is Nothing) Then
                Me.GRNDetailListOperationCompleted = AddressOf Me.OnGRNDetailListOperationCompleted
            End If
            ' The order must match the synchronous GRNDetailList call: iGRNID, iGRNDetailID,
            ' strDealerCode.
            Me.InvokeAsync("GRNDetailList", New Object() {iGRNID, iGRNDetailID, strDealerCode}, Me.GRNDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework data into GRNDetailList event arguments for the attached
                ' handlers.
                RaiseEvent GRNDetailListCompleted(Me, New GRNDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNDetailSave(ByVal dsChanges As System.Data.DataSet, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the changed DataSet along with the owning iGRNID and the dealer code, and
            ' returns the DataSet from index 0 of the response.
            Dim results() As Object = Me.Invoke("GRNDetailSave", New Object() {dsChanges, iGRNID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iGRNID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload that accepts a user state, passing Nothing.
            Me.GRNDetailSaveAsync(dsChanges, iGRNID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iGRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily created callback, reused for later GRNDetailSaveAsync calls.
            If (Me.GRNDetailSaveOperationCompleted Is Nothing) Then
                Me.GRNDetailSaveOperationCompleted = AddressOf Me.OnGRNDetailSaveOperationCompleted
            End If
            ' Keeps the same three-argument order as the synchronous save.
            Me.InvokeAsync("GRNDetailSave", New Object() {dsChanges, iGRNID, strDealerCode}, Me.GRNDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNDetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the Results array, so they get the saved DataSet only when the
                ' call did not fail or get cancelled.
                RaiseEvent GRNDetailSaveCompleted(Me, New GRNDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNSearch(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends fifteen search criteria by position. The array order must match the parameter
            ' list exactly, because two swapped Integers or Strings would still serialize without
            ' error but would land in the wrong fields. DateFrom and DateTo are value types, so a
            ' date is sent for both in every call.
            Dim results() As Object = Me.Invoke("GRNSearch", New Object() {GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode})
            ' Element 0 of the response is cast to the DataSet of matching rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNSearchAsync(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String)
            ' Passes all fifteen criteria through unchanged and adds a Nothing user state.
            Me.GRNSearchAsync(GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNSearchAsync(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on the first asynchronous search and reused by later ones.
            If (Me.GRNSearchOperationCompleted Is Nothing) Then
                Me.GRNSearchOperationCompleted = AddressOf Me.OnGRNSearchOperationCompleted
            End If
            ' Uses the same fifteen-element array as the synchronous GRNSearch, so any change to
            ' the criteria list has to be made in both places.
            Me.InvokeAsync("GRNSearch", New Object() {GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode}, Me.GRNSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the search Results array to GRNSearchCompleted handlers, together with
                ' the error and cancellation flags.
                RaiseEvent GRNSearchCompleted(Me, New GRNSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSearchByGRNRef", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNSearchByGRNRef(ByVal GrnRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' A narrower search that sends only GrnRef and the dealer code, returning the DataSet
            ' at index 0 of the response.
            Dim results() As Object = Me.Invoke("GRNSearchByGRNRef", New Object() {GrnRef, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNSearchByGRNRefAsync(ByVal GrnRef As String, ByVal strDealerCode As String)
            ' Starts the reference search with no user state.
            Me.GRNSearchByGRNRefAsync(GrnRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNSearchByGRNRefAsync(ByVal GrnRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigned on first use and kept for later asynchronous reference searches.
            If (Me.GRNSearchByGRNRefOperationCompleted Is Nothing) Then
                Me.GRNSearchByGRNRefOperationCompleted = AddressOf Me.OnGRNSearchByGRNRefOperationCompleted
            End If
            ' The two arguments stay in the same order as in the synchronous call.
            Me.InvokeAsync("GRNSearchByGRNRef", New Object() {GrnRef, strDealerCode}, Me.GRNSearchByGRNRefOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNSearchByGRNRefOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNSearchByGRNRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed reference search event, provided a handler is attached.
                RaiseEvent GRNSearchByGRNRefCompleted(Me, New GRNSearchByGRNRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNSearchByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNSearchByte(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends the same fifteen criteria, in the same order, as GRNSearch. The response,
            ' however, is declared base64Binary, so the result is decoded from base64 text into a
            ' byte array instead of being read as a DataSet.
            Dim results() As Object = Me.Invoke("GRNSearchByte", New Object() {GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode})
            ' Returns the decoded byte array from element 0 without further processing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNSearchByteAsync(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String)
            ' Forwards the fifteen criteria with a Nothing user state.
            Me.GRNSearchByteAsync(GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNSearchByteAsync(ByVal GrnRef As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal SupplierInvoiceRef As String, ByVal DespatchRef As String, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first GRNSearchByteAsync call, which sets the field
            ' declared above.
            If (Me.GRNSearchByteOperationCompleted Is Nothing) Then
                Me.GRNSearchByteOperationCompleted = AddressOf Me.OnGRNSearchByteOperationCompleted
            End If
            ' The array order must stay identical to GRNSearchByte and GRNSearch, or the criteria
            ' would bind to the wrong service parameters.
            Me.InvokeAsync("GRNSearchByte", New Object() {GrnRef, DateFrom, DateTo, StatusID, SiteID, SupplierID, OrderNo, SupplierInvoiceRef, DespatchRef, ProductName, ProductCode, BarCode, TrackableFormatID, TrackableNumber, strDealerCode}, Me.GRNSearchByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the untyped completion data for the byte search from the framework.
        ''' </summary>
        Private Sub OnGRNSearchByteOperationCompleted(ByVal arg As Object)
            ' If GRNSearchByteCompleted has no handler attached, the returned bytes are dropped.
            If (Not (Me.GRNSearchByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the byte array at index 0 into the typed event arguments.
                RaiseEvent GRNSearchByteCompleted(Me, New GRNSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
