' Sends despatch requests to a SOAP web service and turns the replies back into .NET values, as
' one part of the wsMain client class. Each operation has a blocking method that calls the base
' class Invoke, plus a pair of Async overloads that call InvokeAsync and report through a private
' callback that raises a Completed event. Each operation's callback delegate sits in a field that
' is filled on first asynchronous use and then reused. Replies come back as an object array: slot
' 0 holds the return value and later slots hold ByRef parameters in declaration order, which the
' blocking methods copy back to the caller.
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
        ''' The binding is wrapped and literal. The arguments travel inside one element named after
        ''' the operation in the request namespace, and the reply is read the same way. The action
        ''' and both namespaces must therefore match the service's own description of the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchDetailList(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the operation by this name and maps the array to the method's
            ' parameters by position. So the string must equal the method name, and the array must
            ' follow the signature order. The call blocks until a reply arrives, and a SOAP fault
            ' is raised as an exception.
            Dim results() As Object = Me.Invoke("DespatchDetailList", New Object() {DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode})
            ' If the reply carries no DataSet in slot 0, CType yields Nothing and the caller
            ' receives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers of the completion event cannot tell overlapping
        ''' calls of this operation apart.
        ''' </summary>
        Public Overloads Sub DespatchDetailListAsync(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchDetailListAsync(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. The result arrives only through the
        ''' DespatchDetailListCompleted event, which hands userState back unchanged so the caller
        ''' can match each reply to its request.
        ''' </summary>
        Public Overloads Sub DespatchDetailListAsync(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in this
            ' field, so later calls reuse it instead of creating a new one each time.
            If (Me.DespatchDetailListOperationCompleted Is Nothing) Then
                Me.DespatchDetailListOperationCompleted = AddressOf Me.OnDespatchDetailListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the stored delegate receives an
            ' InvokeCompletedEventArgs, posted through the synchronization context captured when
            ' the call began.
            Me.InvokeAsync("DespatchDetailList", New Object() {DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode}, Me.DespatchDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped callback argument into the typed event. arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync passes to this callback.
        ''' </summary>
        Private Sub OnDespatchDetailListOperationCompleted(ByVal arg As Object)
            ' DespatchDetailListCompletedEvent is the hidden delegate field behind the event. When
            ' no handler is attached, the reply, including any Error, is never raised to anyone.
            If (Not (Me.DespatchDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, so a handler finds the DataSet in the same
                ' slot 0 that the blocking method reads.
                RaiseEvent DespatchDetailListCompleted(Me, New DespatchDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped, literal binding as DespatchDetailList; only the action name and
        ''' the parameter list differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchProductList(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three arguments in signature order. StockTransferID goes first because Invoke maps
            ' the array to parameters by position, not by name.
            Dim results() As Object = Me.Invoke("DespatchProductList", New Object() {StockTransferID, TypeOfDespatch, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchProductListAsync(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchProductListAsync(StockTransferID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' As in the other Async pairs, the shorter overload only supplies Nothing for userState
        ''' and forwards here.
        ''' </summary>
        Public Overloads Sub DespatchProductListAsync(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is filled on first use, so every later call of this operation shares the
            ' same callback.
            If (Me.DespatchProductListOperationCompleted Is Nothing) Then
                Me.DespatchProductListOperationCompleted = AddressOf Me.OnDespatchProductListOperationCompleted
            End If
            Me.InvokeAsync("DespatchProductList", New Object() {StockTransferID, TypeOfDespatch, strDealerCode}, Me.DespatchProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchProductListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed reply is not surfaced.
            If (Not (Me.DespatchProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchProductListCompleted(Me, New DespatchProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Compared with DespatchProductList, SupplierID is added ahead of strDealerCode. The order
        ''' on the wire follows this signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchProductListWithSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchProductListWithSupplier(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments. Swapping SupplierID and TypeOfDespatch would still compile, since
            ' both are Integer, but the service would read each value in the other's place.
            Dim results() As Object = Me.Invoke("DespatchProductListWithSupplier", New Object() {StockTransferID, TypeOfDespatch, SupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchProductListWithSupplierAsync(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            Me.DespatchProductListWithSupplierAsync(StockTransferID, TypeOfDespatch, SupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchProductListWithSupplierAsync(ByVal StockTransferID As Integer, ByVal TypeOfDespatch As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchProductListWithSupplierOperationCompleted Is Nothing) Then
                Me.DespatchProductListWithSupplierOperationCompleted = AddressOf Me.OnDespatchProductListWithSupplierOperationCompleted
            End If
            ' The argument array must keep the same order as the blocking call, or the service
            ' reads shifted values.
            Me.InvokeAsync("DespatchProductListWithSupplier", New Object() {StockTransferID, TypeOfDespatch, SupplierID, strDealerCode}, Me.DespatchProductListWithSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchProductListWithSupplierOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchProductListWithSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the DataSet from slot 0 of the Results passed here.
                RaiseEvent DespatchProductListWithSupplierCompleted(Me, New DespatchProductListWithSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split into two literals joined with &amp;, which form one constant.
        ''' An edit that adds a space or drops a character at the join changes the action the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateSupplierRestrictionOfDespatchI"& _ 
            "tems", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateSupplierRestrictionOfDespatchItems(ByVal DsTrackableItems As System.Data.DataSet, ByVal DespatchReference As String, ByVal strDealerCode As String) As String
            ' The DataSet argument is serialized into the request element, so its schema and rows
            ' all travel in the message body. The reply holds a String in slot 0.
            Dim results() As Object = Me.Invoke("ValidateSupplierRestrictionOfDespatchItems", New Object() {DsTrackableItems, DespatchReference, strDealerCode})
            ' CType leaves a missing string as Nothing, so callers that compare or measure the
            ' result must allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ValidateSupplierRestrictionOfDespatchItemsAsync(ByVal DsTrackableItems As System.Data.DataSet, ByVal DespatchReference As String, ByVal strDealerCode As String)
            Me.ValidateSupplierRestrictionOfDespatchItemsAsync(DsTrackableItems, DespatchReference, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the only operation in this part whose completion result is a String; the
        ''' callback pattern is otherwise identical.
        ''' </summary>
        Public Overloads Sub ValidateSupplierRestrictionOfDespatchItemsAsync(ByVal DsTrackableItems As System.Data.DataSet, ByVal DespatchReference As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ValidateSupplierRestrictionOfDespatchItemsOperationCompleted Is Nothing) Then
                Me.ValidateSupplierRestrictionOfDespatchItemsOperationCompleted = AddressOf Me.OnValidateSupplierRestrictionOfDespatchItemsOperationCompleted
            End If
            Me.InvokeAsync("ValidateSupplierRestrictionOfDespatchItems", New Object() {DsTrackableItems, DespatchReference, strDealerCode}, Me.ValidateSupplierRestrictionOfDespatchItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateSupplierRestrictionOfDespatchItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateSupplierRestrictionOfDespatchItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result sits in slot 0 of the Results handed to the event args.
                RaiseEvent ValidateSupplierRestrictionOfDespatchItemsCompleted(Me, New ValidateSupplierRestrictionOfDespatchItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DespatchID and IsSucssesfull are ByRef. Their current values go out in the request, and
        ''' the service's values come back in the reply, so the caller's variables are overwritten
        ''' after the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchSave(ByVal dsChanges As System.Data.DataSet, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both ByRef values sit in the array in signature order, so the service also receives
            ' them as inputs.
            Dim results() As Object = Me.Invoke("DespatchSave", New Object() {dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode})
            ' Reply slots after 0 follow the ByRef parameters in order: slot 1 is DespatchID and
            ' slot 2 is IsSucssesfull. If slot 1 came back empty, CType would give 0 and overwrite
            ' the caller's ID with 0.
            DespatchID = CType(results(1),Integer)
            IsSucssesfull = CType(results(2),Boolean)
            ' The DataSet is returned only after both ByRef variables are updated. If Invoke
            ' throws, both keep the values they had before the call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes DespatchID and IsSucssesfull ByVal, so they are only sent.
        ''' The updated values come back only inside the completion event's Results, at slots 1 and
        ''' 2.
        ''' </summary>
        Public Overloads Sub DespatchSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchSaveAsync(dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchSaveOperationCompleted Is Nothing) Then
                Me.DespatchSaveOperationCompleted = AddressOf Me.OnDespatchSaveOperationCompleted
            End If
            ' The values placed in this array are the request inputs; nothing here writes back to
            ' the caller.
            Me.InvokeAsync("DespatchSave", New Object() {dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode}, Me.DespatchSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results given to the event args hold the DataSet in slot 0, the new
                ' DespatchID in slot 1 and the flag in slot 2.
                RaiseEvent DespatchSaveCompleted(Me, New DespatchSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base64Binary attributes make both byte arrays travel as base64 text, which is about
        ''' a third larger. For example, 3000 bytes are sent as 4000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSaveByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchSaveByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsByteChanges() As Byte, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The byte array takes the DataSet's place in the argument order, so the layout
            ' otherwise matches DespatchSave.
            Dim results() As Object = Me.Invoke("DespatchSaveByte", New Object() {dsByteChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode})
            ' Slots 1 and 2 carry DespatchID and IsSucssesfull, as in DespatchSave.
            DespatchID = CType(results(1),Integer)
            IsSucssesfull = CType(results(2),Boolean)
            ' Slot 0 is the returned byte array, handed back as the serializer decoded it from
            ' base64.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Here too DespatchID and IsSucssesfull are ByVal, so their updated values appear only in
        ''' the event's Results.
        ''' </summary>
        Public Overloads Sub DespatchSaveByteAsync(ByVal dsByteChanges() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchSaveByteAsync(dsByteChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchSaveByteAsync(ByVal dsByteChanges() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchSaveByteOperationCompleted Is Nothing) Then
                Me.DespatchSaveByteOperationCompleted = AddressOf Me.OnDespatchSaveByteOperationCompleted
            End If
            Me.InvokeAsync("DespatchSaveByte", New Object() {dsByteChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode}, Me.DespatchSaveByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchSaveByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchSaveByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned bytes are found at slot 0 of the Results passed to the event args.
                RaiseEvent DespatchSaveByteCompleted(Me, New DespatchSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters are ByRef: DespatchID, IsSucssesfull and sError. dsConnect, SiteID,
        ''' EmployeeID, TypeOfDespatch and strDealerCode are inputs only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDespatchSave(ByVal dsChanges As System.Data.DataSet, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnect As System.Data.DataSet, ByRef sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine arguments in signature order. sError is sent as well, so whatever the caller's
            ' variable holds goes out with the request.
            Dim results() As Object = Me.Invoke("SaleDespatchSave", New Object() {dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnect, sError, SiteID, EmployeeID, strDealerCode})
            ' Slots follow the order of the ByRef parameters only, not the position among all
            ' nine. DespatchID is parameter 2 of 9 but slot 1, IsSucssesfull is slot 2 and sError
            ' is slot 3.
            DespatchID = CType(results(1),Integer)
            IsSucssesfull = CType(results(2),Boolean)
            ' A missing message comes back as Nothing and replaces whatever sError held before the
            ' call.
            sError = CType(results(3),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous form passes sError ByVal, so any message returned by the service
        ''' appears only in slot 3 of the completion event's Results.
        ''' </summary>
        Public Overloads Sub SaleDespatchSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnect As System.Data.DataSet, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.SaleDespatchSaveAsync(dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnect, sError, SiteID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleDespatchSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnect As System.Data.DataSet, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleDespatchSaveOperationCompleted Is Nothing) Then
                Me.SaleDespatchSaveOperationCompleted = AddressOf Me.OnSaleDespatchSaveOperationCompleted
            End If
            Me.InvokeAsync("SaleDespatchSave", New Object() {dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnect, sError, SiteID, EmployeeID, strDealerCode}, Me.SaleDespatchSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleDespatchSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleDespatchSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Slots 0 to 3 of the Results passed here mirror the blocking call: DataSet,
                ' DespatchID, flag, then sError.
                RaiseEvent SaleDespatchSaveCompleted(Me, New SaleDespatchSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared As Object, so this client does not fix a type for the reply element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateDespatchStatusForCancel", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateDespatchStatusForCancel(ByVal DespatchID As Integer, ByVal DealerCode As String) As Object
            Dim results() As Object = Me.Invoke("UpdateDespatchStatusForCancel", New Object() {DespatchID, DealerCode})
            ' results(0) is returned without a cast, so the caller gets whatever object the
            ' deserializer produced and must check its type itself.
            Return results(0)
        End Function
        
        Public Overloads Sub UpdateDespatchStatusForCancelAsync(ByVal DespatchID As Integer, ByVal DealerCode As String)
            Me.UpdateDespatchStatusForCancelAsync(DespatchID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only an ID and a dealer code, so the argument array holds just two entries.
        ''' </summary>
        Public Overloads Sub UpdateDespatchStatusForCancelAsync(ByVal DespatchID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.UpdateDespatchStatusForCancelOperationCompleted Is Nothing) Then
                Me.UpdateDespatchStatusForCancelOperationCompleted = AddressOf Me.OnUpdateDespatchStatusForCancelOperationCompleted
            End If
            Me.InvokeAsync("UpdateDespatchStatusForCancel", New Object() {DespatchID, DealerCode}, Me.UpdateDespatchStatusForCancelOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateDespatchStatusForCancelOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateDespatchStatusForCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped result sits in slot 0 of the Results given to the event args.
                RaiseEvent UpdateDespatchStatusForCancelCompleted(Me, New UpdateDespatchStatusForCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DespatchDetailID is the only ByRef parameter. DespatchID, SiteID, LocationID,
        ''' DestinationSiteID, TypeOfDespatch and strDealerCode are inputs only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchDetailSave(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByRef DespatchDetailID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DestinationSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight arguments. DespatchDetailID is third in the array because it is third in the
            ' signature, even though it is the only value read back.
            Dim results() As Object = Me.Invoke("DespatchDetailSave", New Object() {dsChanges, DespatchID, DespatchDetailID, SiteID, LocationID, DestinationSiteID, TypeOfDespatch, strDealerCode})
            ' With one ByRef parameter, the reply has two slots: 0 for the DataSet and 1 for
            ' DespatchDetailID.
            DespatchDetailID = CType(results(1),Integer)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' DespatchDetailID is ByVal here, so the new detail ID arrives only in slot 1 of the
        ''' completion event's Results.
        ''' </summary>
        Public Overloads Sub DespatchDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DestinationSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchDetailSaveAsync(dsChanges, DespatchID, DespatchDetailID, SiteID, LocationID, DestinationSiteID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DestinationSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchDetailSaveOperationCompleted Is Nothing) Then
                Me.DespatchDetailSaveOperationCompleted = AddressOf Me.OnDespatchDetailSaveOperationCompleted
            End If
            Me.InvokeAsync("DespatchDetailSave", New Object() {dsChanges, DespatchID, DespatchDetailID, SiteID, LocationID, DestinationSiteID, TypeOfDespatch, strDealerCode}, Me.DespatchDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchDetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet at slot 0 and the detail ID at slot 1 reach the handler through the
                ' Results passed here.
                RaiseEvent DespatchDetailSaveCompleted(Me, New DespatchDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub, so the reply carries no return value. The only sign of success is
        ''' that no exception is thrown.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchFinalise", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DespatchFinalise(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            ' The array Invoke returns is discarded because there is no return value or ByRef
            ' parameter to read.
            Me.Invoke("DespatchFinalise", New Object() {DespatchID, EmployeeID, TypeOfDespatch, strDealerCode})
        End Sub
        
        Public Overloads Sub DespatchFinaliseAsync(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchFinaliseAsync(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion event is the only way an asynchronous caller learns whether the finalise
        ''' failed.
        ''' </summary>
        Public Overloads Sub DespatchFinaliseAsync(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchFinaliseOperationCompleted Is Nothing) Then
                Me.DespatchFinaliseOperationCompleted = AddressOf Me.OnDespatchFinaliseOperationCompleted
            End If
            Me.InvokeAsync("DespatchFinalise", New Object() {DespatchID, EmployeeID, TypeOfDespatch, strDealerCode}, Me.DespatchFinaliseOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchFinaliseOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchFinaliseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, the event uses the plain AsyncCompletedEventArgs, which
                ' holds only Error, Cancelled and UserState. Handlers check Error to see whether
                ' the call succeeded.
                RaiseEvent DespatchFinaliseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same four parameters and shape as DespatchFinalise. Only the operation name
        ''' differs, and that name alone decides which service operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchFinaliseForDSIntegration", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DespatchFinaliseForDSIntegration(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            ' The result is discarded here too, and a SOAP fault surfaces as an exception from
            ' this call.
            Me.Invoke("DespatchFinaliseForDSIntegration", New Object() {DespatchID, EmployeeID, TypeOfDespatch, strDealerCode})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState, as the other short overloads do.
        ''' </summary>
        Public Overloads Sub DespatchFinaliseForDSIntegrationAsync(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchFinaliseForDSIntegrationAsync(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchFinaliseForDSIntegrationAsync(ByVal DespatchID As Integer, ByVal EmployeeID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This operation keeps its own callback field, separate from DespatchFinalise, so the
            ' two completion events never share a delegate.
            If (Me.DespatchFinaliseForDSIntegrationOperationCompleted Is Nothing) Then
                Me.DespatchFinaliseForDSIntegrationOperationCompleted = AddressOf Me.OnDespatchFinaliseForDSIntegrationOperationCompleted
            End If
            ' Uses the same argument order as the blocking DespatchFinaliseForDSIntegration; a
            ' mismatch would shift values between parameters on the service.
            Me.InvokeAsync("DespatchFinaliseForDSIntegration", New Object() {DespatchID, EmployeeID, TypeOfDespatch, strDealerCode}, Me.DespatchFinaliseForDSIntegrationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchFinaliseForDSIntegrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchFinaliseForDSIntegrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with DespatchFinalise, only Error, Cancelled and UserState reach the handler,
                ' because the operation returns nothing.
                RaiseEvent DespatchFinaliseForDSIntegrationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
