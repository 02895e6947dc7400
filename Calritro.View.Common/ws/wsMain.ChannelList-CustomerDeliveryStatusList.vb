' Client-side proxy calls to remote SOAP operations that list and save channels, load
' document-print data, update despatch records and list despatch methods and customer delivery
' statuses, each passing a dealer code string with the request. Most operations come as a trio. A
' blocking function packs its arguments into an object array in parameter order, calls Invoke and
' casts the first returned value. A short async overload forwards to a full async overload with a
' Nothing user state. The full overload creates a per-operation callback once, keeps it in a field
' and hands it to InvokeAsync. A private completion handler then turns the framework's completion
' data into an operation-specific event, so handlers must be attached before the reply arrives to
' see the outcome.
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
        ''' Starts the StageList request without blocking the caller. userState is carried through
        ''' unchanged to the completion event, so callers with several overlapping requests can tell
        ''' which reply is which.
        ''' </summary>
        Public Overloads Sub StageListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on first use only and then reused by every later
            ' StageList call on this instance, so all of them finish through the same handler.
            If (Me.StageListOperationCompleted Is Nothing) Then
                Me.StageListOperationCompleted = AddressOf Me.OnStageListOperationCompleted
            End If
            ' InvokeAsync queues the request and returns at once; the framework later calls the
            ' stored callback with an InvokeCompletedEventArgs carrying the results, any error,
            ' the cancelled flag and the userState given here.
            Me.InvokeAsync("StageList", New Object() {strDealerCode}, Me.StageListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async StageList call ends. arg is typed Object only because of the callback
        ''' signature; the framework always passes InvokeCompletedEventArgs, which is why the cast
        ''' below is unchecked.
        ''' </summary>
        Private Sub OnStageListOperationCompleted(ByVal arg As Object)
            ' StageListCompletedEvent is the hidden backing field Visual Basic creates for the
            ' StageListCompleted event. When nobody has subscribed, the reply, including any
            ' error, is dropped without a trace.
            If (Not (Me.StageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, Error, Cancelled and UserState are handed on as they are;
                ' reading a result from the typed args is left to the subscriber, who should check
                ' Error and Cancelled first.
                RaiseEvent StageListCompleted(Me, New StageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the request and response namespaces. Literal use
        ''' with Wrapped style means the parameters travel as child elements of one element named
        ''' after the operation. Changing any of these strings breaks the match with the server
        ''' contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ChannelList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and raises an exception if the server returns
            ' a SOAP fault or the transport fails. Its object array must list arguments in the
            ' same order as the method's parameters, because they are matched by position.
            Dim results() As Object = Me.Invoke("ChannelList", New Object() {strDealerCode})
            ' For a one-value reply the results array has a single element, so results(0) is the
            ' returned DataSet; the explicit CType keeps the typed return even with Option Strict
            ' Off.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload: a call with only a dealer code behaves exactly like passing
        ''' Nothing as userState.
        ''' </summary>
        Public Overloads Sub ChannelListAsync(ByVal strDealerCode As String)
            Me.ChannelListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback pattern as StageListAsync; ChannelListOperationCompleted is set once
        ''' and shared by every ChannelList async call on this proxy.
        ''' </summary>
        Public Overloads Sub ChannelListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ChannelListOperationCompleted Is Nothing) Then
                Me.ChannelListOperationCompleted = AddressOf Me.OnChannelListOperationCompleted
            End If
            Me.InvokeAsync("ChannelList", New Object() {strDealerCode}, Me.ChannelListOperationCompleted, userState)
        End Sub
        
        Private Sub OnChannelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChannelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChannelListCompleted(Me, New ChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ChannelSave sends the DataSet of changes and returns a DataSet from the server; the
        ''' returned set is a separate object from the one passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ChannelSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order here, changes first and then dealer code, must match the parameter
            ' order of ChannelSave and of both async overloads below.
            Dim results() As Object = Me.Invoke("ChannelSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ChannelSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ChannelSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ChannelSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ChannelSaveOperationCompleted Is Nothing) Then
                Me.ChannelSaveOperationCompleted = AddressOf Me.OnChannelSaveOperationCompleted
            End If
            Me.InvokeAsync("ChannelSave", New Object() {dsChanges, strDealerCode}, Me.ChannelSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnChannelSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChannelSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChannelSaveCompleted(Me, New ChannelSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ChannelTermsAndConditionSave has no return value, so the server reply carries no result
        ''' element to read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelTermsAndConditionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ChannelTermsAndConditionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' The results array from Invoke is ignored because a void operation returns nothing
            ' useful; errors still surface as exceptions.
            Me.Invoke("ChannelTermsAndConditionSave", New Object() {dsChanges, strDealerCode})
        End Sub
        
        Public Overloads Sub ChannelTermsAndConditionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ChannelTermsAndConditionSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ChannelTermsAndConditionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ChannelTermsAndConditionSaveOperationCompleted Is Nothing) Then
                Me.ChannelTermsAndConditionSaveOperationCompleted = AddressOf Me.OnChannelTermsAndConditionSaveOperationCompleted
            End If
            Me.InvokeAsync("ChannelTermsAndConditionSave", New Object() {dsChanges, strDealerCode}, Me.ChannelTermsAndConditionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnChannelTermsAndConditionSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChannelTermsAndConditionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to pass on, the plain AsyncCompletedEventArgs is enough: it
                ' carries only the error, the cancelled flag and the user state.
                RaiseEvent ChannelTermsAndConditionSaveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Loads print data for one despatch, sale order and invoice. All three integer IDs are
        ''' always sent, so a caller with no value for one of them must still pass some integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DocumentPrintLoadData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DocumentPrintLoadData(ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Example: DocumentPrintLoadData(12, 0, 0, dealer) builds the array {12, 0, 0,
            ' dealer}, and the server receives DespatchID 12, SaleOrderID 0 and InvoiceID 0 in
            ' that order.
            Dim results() As Object = Me.Invoke("DocumentPrintLoadData", New Object() {DespatchID, SaleOrderID, InvoiceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DocumentPrintLoadDataAsync(ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal strDealerCode As String)
            Me.DocumentPrintLoadDataAsync(DespatchID, SaleOrderID, InvoiceID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DocumentPrintLoadDataAsync(ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DocumentPrintLoadDataOperationCompleted Is Nothing) Then
                Me.DocumentPrintLoadDataOperationCompleted = AddressOf Me.OnDocumentPrintLoadDataOperationCompleted
            End If
            Me.InvokeAsync("DocumentPrintLoadData", New Object() {DespatchID, SaleOrderID, InvoiceID, strDealerCode}, Me.DocumentPrintLoadDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnDocumentPrintLoadDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.DocumentPrintLoadDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DocumentPrintLoadDataCompleted(Me, New DocumentPrintLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates a despatch's pending-print flag and weight and returns a Boolean reported by the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDispatchesDocumentPrintingUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SaleDispatchesDocumentPrintingUpdate(ByVal DespatchID As Integer, ByVal bPendingDocumentPrinting As Boolean, ByVal dWeight As Double, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("SaleDispatchesDocumentPrintingUpdate", New Object() {DespatchID, bPendingDocumentPrinting, dWeight, strDealerCode})
            ' CType turns the first result into Boolean; in Visual Basic a Nothing converted this
            ' way becomes False, so a missing value reads the same as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaleDispatchesDocumentPrintingUpdateAsync(ByVal DespatchID As Integer, ByVal bPendingDocumentPrinting As Boolean, ByVal dWeight As Double, ByVal strDealerCode As String)
            Me.SaleDispatchesDocumentPrintingUpdateAsync(DespatchID, bPendingDocumentPrinting, dWeight, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleDispatchesDocumentPrintingUpdateAsync(ByVal DespatchID As Integer, ByVal bPendingDocumentPrinting As Boolean, ByVal dWeight As Double, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleDispatchesDocumentPrintingUpdateOperationCompleted Is Nothing) Then
                Me.SaleDispatchesDocumentPrintingUpdateOperationCompleted = AddressOf Me.OnSaleDispatchesDocumentPrintingUpdateOperationCompleted
            End If
            Me.InvokeAsync("SaleDispatchesDocumentPrintingUpdate", New Object() {DespatchID, bPendingDocumentPrinting, dWeight, strDealerCode}, Me.SaleDispatchesDocumentPrintingUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleDispatchesDocumentPrintingUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleDispatchesDocumentPrintingUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleDispatchesDocumentPrintingUpdateCompleted(Me, New SaleDispatchesDocumentPrintingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists despatch details for confirmation for one dealer; only the dealer code is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailConfirmationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DespatchDetailConfirmationList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("DespatchDetailConfirmationList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchDetailConfirmationListAsync(ByVal strDealerCode As String)
            Me.DespatchDetailConfirmationListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchDetailConfirmationListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchDetailConfirmationListOperationCompleted Is Nothing) Then
                Me.DespatchDetailConfirmationListOperationCompleted = AddressOf Me.OnDespatchDetailConfirmationListOperationCompleted
            End If
            Me.InvokeAsync("DespatchDetailConfirmationList", New Object() {strDealerCode}, Me.DespatchDetailConfirmationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchDetailConfirmationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchDetailConfirmationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchDetailConfirmationListCompleted(Me, New DespatchDetailConfirmationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet together with an employee ID; the Boolean reply comes from results(0),
        ''' the same as in the print-update call above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OrderDespatchConfirmationUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OrderDespatchConfirmationUpdate(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("OrderDespatchConfirmationUpdate", New Object() {ds, EmpId, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub OrderDespatchConfirmationUpdateAsync(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String)
            Me.OrderDespatchConfirmationUpdateAsync(ds, EmpId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub OrderDespatchConfirmationUpdateAsync(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.OrderDespatchConfirmationUpdateOperationCompleted Is Nothing) Then
                Me.OrderDespatchConfirmationUpdateOperationCompleted = AddressOf Me.OnOrderDespatchConfirmationUpdateOperationCompleted
            End If
            Me.InvokeAsync("OrderDespatchConfirmationUpdate", New Object() {ds, EmpId, strDealerCode}, Me.OrderDespatchConfirmationUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnOrderDespatchConfirmationUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.OrderDespatchConfirmationUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OrderDespatchConfirmationUpdateCompleted(Me, New OrderDespatchConfirmationUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike OrderDespatchConfirmationUpdate, which takes the same three arguments, this call
        ''' returns a DataSet rather than a Boolean, so its completion args are built from a
        ''' DataSet-bearing Results array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateDespatchTrakingNo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateDespatchTrakingNo(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("UpdateDespatchTrakingNo", New Object() {ds, EmpId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub UpdateDespatchTrakingNoAsync(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String)
            Me.UpdateDespatchTrakingNoAsync(ds, EmpId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub UpdateDespatchTrakingNoAsync(ByVal ds As System.Data.DataSet, ByVal EmpId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.UpdateDespatchTrakingNoOperationCompleted Is Nothing) Then
                Me.UpdateDespatchTrakingNoOperationCompleted = AddressOf Me.OnUpdateDespatchTrakingNoOperationCompleted
            End If
            Me.InvokeAsync("UpdateDespatchTrakingNo", New Object() {ds, EmpId, strDealerCode}, Me.UpdateDespatchTrakingNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateDespatchTrakingNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateDespatchTrakingNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateDespatchTrakingNoCompleted(Me, New UpdateDespatchTrakingNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' intDespatchMethodID travels as an integer element in the request; which rows come back
        ''' for a given ID is decided on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchMethodList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DespatchMethodList(ByVal intDespatchMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("DespatchMethodList", New Object() {intDespatchMethodID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchMethodListAsync(ByVal intDespatchMethodID As Integer, ByVal strDealerCode As String)
            Me.DespatchMethodListAsync(intDespatchMethodID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchMethodListAsync(ByVal intDespatchMethodID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchMethodListOperationCompleted Is Nothing) Then
                Me.DespatchMethodListOperationCompleted = AddressOf Me.OnDespatchMethodListOperationCompleted
            End If
            Me.InvokeAsync("DespatchMethodList", New Object() {intDespatchMethodID, strDealerCode}, Me.DespatchMethodListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchMethodListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchMethodListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchMethodListCompleted(Me, New DespatchMethodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet from the save, in the same style as ChannelSave, with the changes
        ''' first and then the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchMethodSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DespatchMethodSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("DespatchMethodSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchMethodSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DespatchMethodSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchMethodSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchMethodSaveOperationCompleted Is Nothing) Then
                Me.DespatchMethodSaveOperationCompleted = AddressOf Me.OnDespatchMethodSaveOperationCompleted
            End If
            Me.InvokeAsync("DespatchMethodSave", New Object() {dsChanges, strDealerCode}, Me.DespatchMethodSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchMethodSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchMethodSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchMethodSaveCompleted(Me, New DespatchMethodSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This two-argument DespatchStatusUpdate maps to the DespatchStatusUpdate operation; the
        ''' three-argument overload below goes to a different server operation despite sharing the
        ''' Visual Basic name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchStatusUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub DespatchStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.Invoke("DespatchStatusUpdate", New Object() {dsChanges, strDealerCode})
        End Sub
        
        Public Overloads Sub DespatchStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DespatchStatusUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchStatusUpdateOperationCompleted Is Nothing) Then
                Me.DespatchStatusUpdateOperationCompleted = AddressOf Me.OnDespatchStatusUpdateOperationCompleted
            End If
            Me.InvokeAsync("DespatchStatusUpdate", New Object() {dsChanges, strDealerCode}, Me.DespatchStatusUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchStatusUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operation, so the event carries only error, cancellation and user state, in
                ' the same way as ChannelTermsAndConditionSave.
                RaiseEvent DespatchStatusUpdateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attributes separate the two DespatchStatusUpdate overloads. MessageName
        ''' DespatchStatusUpdate1 is the local key that Invoke and InvokeAsync use to find this
        ''' method's metadata, while the SOAP action and request element name,
        ''' DespatchStatusUpdateCustomerReceived, are what the server sees. Renaming either side
        ''' breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchStatusUpdateCustomerReceived", RequestElementName:="DespatchStatusUpdateCustomerReceived", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DespatchStatusUpdateCustomerReceivedResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        <System.Web.Services.WebMethodAttribute(MessageName:="DespatchStatusUpdate1")> _
        Public Sub DespatchStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String)
            ' The string passed here must be the MessageName, not the method name; using
            ' DespatchStatusUpdate would select the two-argument overload's metadata.
            Me.Invoke("DespatchStatusUpdate1", New Object() {dsChanges, iDespatchStatusID, strDealerCode})
        End Sub
        
        Public Overloads Sub DespatchStatusUpdate1Async(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String)
            Me.DespatchStatusUpdate1Async(dsChanges, iDespatchStatusID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async members carry the 1 suffix so that their callback field and completed event
        ''' stay distinct from those of the two-argument DespatchStatusUpdate.
        ''' </summary>
        Public Overloads Sub DespatchStatusUpdate1Async(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchStatusUpdate1OperationCompleted Is Nothing) Then
                Me.DespatchStatusUpdate1OperationCompleted = AddressOf Me.OnDespatchStatusUpdate1OperationCompleted
            End If
            ' iDespatchStatusID sits between the DataSet and the dealer code, in the same order as
            ' the synchronous overload's parameters.
            Me.InvokeAsync("DespatchStatusUpdate1", New Object() {dsChanges, iDespatchStatusID, strDealerCode}, Me.DespatchStatusUpdate1OperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchStatusUpdate1OperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchStatusUpdate1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DespatchStatusUpdate1Completed, not DespatchStatusUpdateCompleted, so
                ' subscribers to one overload never see replies meant for the other.
                RaiseEvent DespatchStatusUpdate1Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists customer delivery statuses filtered by CustomerDeliveryStatusID and the dealer
        ''' code, and returns the server's DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerDeliveryStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerDeliveryStatusList(ByVal CustomerDeliveryStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CustomerDeliveryStatusList", New Object() {CustomerDeliveryStatusID, strDealerCode})
            ' As with the other list calls, results(0) holds the single DataSet in the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so callers who need to match overlapping replies
        ''' must use the overload that takes userState.
        ''' </summary>
        Public Overloads Sub CustomerDeliveryStatusListAsync(ByVal CustomerDeliveryStatusID As Integer, ByVal strDealerCode As String)
            Me.CustomerDeliveryStatusListAsync(CustomerDeliveryStatusID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
