' Calls a remote SOAP service's import, connection-configuration, supplier-configuration and
' dealer lookup operations through SoapHttpClientProtocol, always exchanging DataSet results. Most
' operations come as a blocking function plus a pair of asynchronous overloads: the short overload
' forwards to the long one with a Nothing user state, the long one lazily creates a completion
' delegate and calls InvokeAsync, and the matching private handler turns the framework's
' completion arguments into a typed Completed event. Each operation keeps its own delegate field
' and event, so calls of different operations never share completion state. Every request carries
' a dealer code as its last argument.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileInsertWithStatus", RequestElementName:="PrepayConnectionFileInsertWithStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="PrepayConnectionFileInsertWithStatusResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="PrepayConnectionFileInsert1")>  _
        Public Function PrepayConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("PrepayConnectionFileInsertWithStatusResult")> System.Data.DataSet
            ' The string given to Invoke is the MessageName set on WebMethodAttribute, not the VB
            ' method name, because the SOAP client looks the method up by that key; renaming
            ' either without the other makes the lookup fail at run time. The request is sent as
            ' the PrepayConnectionFileInsertWithStatus element, so the wire name, the message key
            ' and the VB name are three different strings that must stay in step.
            Dim results() As Object = Me.Invoke("PrepayConnectionFileInsert1", New Object() {ds, bRunbyService, bRunImmediately, strDealerCode})
            ' Invoke returns the response parts in order, so element 0 is the single return value;
            ' a response with no result element leaves it Nothing, and CType then returns Nothing
            ' rather than throwing, so callers must check for an empty result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileInsert1Async(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String)
            ' Passing Nothing as the user state means callers cannot tell overlapping calls apart
            ' in the Completed event, and the client does not accept two pending asynchronous
            ' calls that share one state object, so a second call made before the first finishes
            ' is rejected.
            Me.PrepayConnectionFileInsert1Async(ds, bRunbyService, bRunImmediately, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileInsert1Async(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per client instance and reused for later
            ' calls, so repeated asynchronous calls do not build a new delegate each time.
            If (Me.PrepayConnectionFileInsert1OperationCompleted Is Nothing) Then
                Me.PrepayConnectionFileInsert1OperationCompleted = AddressOf Me.OnPrepayConnectionFileInsert1OperationCompleted
            End If
            Me.InvokeAsync("PrepayConnectionFileInsert1", New Object() {ds, bRunbyService, bRunImmediately, strDealerCode}, Me.PrepayConnectionFileInsert1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion object once the asynchronous request finishes,
        ''' whether it succeeded, failed or was cancelled, and passes all four outcome values on to
        ''' the typed event.
        ''' </summary>
        Private Sub OnPrepayConnectionFileInsert1OperationCompleted(ByVal arg As Object)
            ' The VB event's hidden backing field is Nothing while no handler is attached; in that
            ' case the result, including any error, is dropped without notice, so a caller must
            ' subscribe before starting the call.
            If (Not (Me.PrepayConnectionFileInsert1CompletedEvent) Is Nothing) Then
                ' The framework always hands an InvokeCompletedEventArgs to this callback, so the
                ' cast holds; Results is the same array the synchronous path reads element 0 from.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is passed unchanged, with the error, the cancelled flag
                ' and the caller's user state, so a handler can check Error or Cancelled before it
                ' reads the returned DataSet.
                RaiseEvent PrepayConnectionFileInsert1Completed(Me, New PrepayConnectionFileInsert1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionFileUpdate(ByVal ImportRef As String, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' ImportRef identifies the import to update and is sent first; the two Boolean flags
            ' and the dealer code follow in the same order as the insert call, so both operations
            ' take the same tail of arguments.
            Dim results() As Object = Me.Invoke("PrepayConnectionFileUpdate", New Object() {ImportRef, bRunbyService, bRunImmediately, strDealerCode})
            ' As with the other calls, failures on the server or network surface as exceptions
            ' from Invoke above, so this line is reached only when a response arrived; the result
            ' may still be Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileUpdateAsync(ByVal ImportRef As String, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state, which limits this operation to one pending
            ' asynchronous call at a time from this client instance.
            Me.PrepayConnectionFileUpdateAsync(ImportRef, bRunbyService, bRunImmediately, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileUpdateAsync(ByVal ImportRef As String, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reuses the stored delegate after the first asynchronous update so later calls share
            ' one callback.
            If (Me.PrepayConnectionFileUpdateOperationCompleted Is Nothing) Then
                Me.PrepayConnectionFileUpdateOperationCompleted = AddressOf Me.OnPrepayConnectionFileUpdateOperationCompleted
            End If
            ' The argument order ImportRef, bRunbyService, bRunImmediately, strDealerCode must
            ' stay identical to the synchronous call, since values are mapped to request elements
            ' by position.
            Me.InvokeAsync("PrepayConnectionFileUpdate", New Object() {ImportRef, bRunbyService, bRunImmediately, strDealerCode}, Me.PrepayConnectionFileUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrepayConnectionFileUpdateOperationCompleted(ByVal arg As Object)
            ' Without an attached handler the update's outcome is discarded here, including a
            ' server error.
            If (Not (Me.PrepayConnectionFileUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion values so a handler receives the update result together
                ' with its own user state.
                RaiseEvent PrepayConnectionFileUpdateCompleted(Me, New PrepayConnectionFileUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionFileList(ByVal ID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ID is an Integer, so it is always sent as a number and cannot be omitted; the dealer
            ' code follows it.
            Dim results() As Object = Me.Invoke("PrepayConnectionFileList", New Object() {ID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileListAsync(ByVal ID As Integer, ByVal strDealerCode As String)
            ' Convenience overload for callers that make one list request at a time and need no
            ' user state.
            Me.PrepayConnectionFileListAsync(ID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileListAsync(ByVal ID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigned on the first call only; after that the same delegate is reused for every
            ' list request on this instance.
            If (Me.PrepayConnectionFileListOperationCompleted Is Nothing) Then
                Me.PrepayConnectionFileListOperationCompleted = AddressOf Me.OnPrepayConnectionFileListOperationCompleted
            End If
            ' Each list request started here reports back through
            ' OnPrepayConnectionFileListOperationCompleted, whatever its outcome.
            Me.InvokeAsync("PrepayConnectionFileList", New Object() {ID, strDealerCode}, Me.PrepayConnectionFileListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrepayConnectionFileListOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed, so the returned DataSet is lost if a
            ' handler is attached too late.
            If (Not (Me.PrepayConnectionFileListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through untouched so the event argument can expose the DataSet
                ' from element 0.
                RaiseEvent PrepayConnectionFileListCompleted(Me, New PrepayConnectionFileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemSearchForDealer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemSearchForDealer(ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the item number as a string, so any leading zeros or letters reach the service
            ' as typed; the result is whatever DataSet the service returns for that number and
            ' dealer.
            Dim results() As Object = Me.Invoke("TrackableItemSearchForDealer", New Object() {TrackableNo, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableItemSearchForDealerAsync(ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' A Nothing user state here means a second search started before the first completes
            ' is rejected by the client.
            Me.TrackableItemSearchForDealerAsync(TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableItemSearchForDealerAsync(ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the completion handler once for this operation.
            If (Me.TrackableItemSearchForDealerOperationCompleted Is Nothing) Then
                Me.TrackableItemSearchForDealerOperationCompleted = AddressOf Me.OnTrackableItemSearchForDealerOperationCompleted
            End If
            ' The search runs in the background; the caller is told of the result only through the
            ' TrackableItemSearchForDealerCompleted event.
            Me.InvokeAsync("TrackableItemSearchForDealer", New Object() {TrackableNo, strDealerCode}, Me.TrackableItemSearchForDealerOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemSearchForDealerOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed the search result is silently dropped.
            If (Not (Me.TrackableItemSearchForDealerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the cancelled flag on, so a handler can ignore searches that were
                ' aborted.
                RaiseEvent TrackableItemSearchForDealerCompleted(Me, New TrackableItemSearchForDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCodeUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCodeUpdate(ByVal ds As System.Data.DataSet, ByVal inetwork As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the DataSet of code changes with an Integer network value and the dealer code;
            ' the DataSet is serialized into the request, so later edits to ds on the client do
            ' not affect a call that has already been sent.
            Dim results() As Object = Me.Invoke("ProductSupplierCodeUpdate", New Object() {ds, inetwork, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCodeUpdateAsync(ByVal ds As System.Data.DataSet, ByVal inetwork As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state, allowing only one pending asynchronous update of
            ' this kind per instance.
            Me.ProductSupplierCodeUpdateAsync(ds, inetwork, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCodeUpdateAsync(ByVal ds As System.Data.DataSet, ByVal inetwork As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built once; later calls of this operation reuse it.
            If (Me.ProductSupplierCodeUpdateOperationCompleted Is Nothing) Then
                Me.ProductSupplierCodeUpdateOperationCompleted = AddressOf Me.OnProductSupplierCodeUpdateOperationCompleted
            End If
            ' Parameter order ds, inetwork, strDealerCode must match the synchronous call so each
            ' value lands in the right request element.
            Me.InvokeAsync("ProductSupplierCodeUpdate", New Object() {ds, inetwork, strDealerCode}, Me.ProductSupplierCodeUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierCodeUpdateOperationCompleted(ByVal arg As Object)
            ' No subscriber means the update's result and any error are discarded.
            If (Not (Me.ProductSupplierCodeUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the service's returned DataSet together with the caller's user state
                ' and any error.
                RaiseEvent ProductSupplierCodeUpdateCompleted(Me, New ProductSupplierCodeUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectNetworkDealerForImport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectNetworkDealerForImport(ByVal strDealerCode As String) As System.Data.DataSet
            ' The only operation here whose sole argument is the dealer code; the Object array
            ' therefore has exactly one element, matching the single parameter.
            Dim results() As Object = Me.Invoke("SelectNetworkDealerForImport", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectNetworkDealerForImportAsync(ByVal strDealerCode As String)
            ' Convenience overload with no user state.
            Me.SelectNetworkDealerForImportAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectNetworkDealerForImportAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion handler lazily on first use.
            If (Me.SelectNetworkDealerForImportOperationCompleted Is Nothing) Then
                Me.SelectNetworkDealerForImportOperationCompleted = AddressOf Me.OnSelectNetworkDealerForImportOperationCompleted
            End If
            ' Returns immediately; the dealer list arrives through
            ' SelectNetworkDealerForImportCompleted.
            Me.InvokeAsync("SelectNetworkDealerForImport", New Object() {strDealerCode}, Me.SelectNetworkDealerForImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectNetworkDealerForImportOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached; otherwise the outcome is dropped.
            If (Not (Me.SelectNetworkDealerForImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion values so the handler can read the returned DataSet.
                RaiseEvent SelectNetworkDealerForImportCompleted(Me, New SelectNetworkDealerForImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportMandatoryFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportMandatoryFieldList(ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' NetworkId selects which network's mandatory import fields are listed; being an
            ' Integer it always travels as a number.
            Dim results() As Object = Me.Invoke("ConnectionImportMandatoryFieldList", New Object() {NetworkId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportMandatoryFieldListAsync(ByVal NetworkId As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state, so overlapping asynchronous calls of this list
            ' are rejected.
            Me.ConnectionImportMandatoryFieldListAsync(NetworkId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportMandatoryFieldListAsync(ByVal NetworkId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once and reused for later calls.
            If (Me.ConnectionImportMandatoryFieldListOperationCompleted Is Nothing) Then
                Me.ConnectionImportMandatoryFieldListOperationCompleted = AddressOf Me.OnConnectionImportMandatoryFieldListOperationCompleted
            End If
            ' Arguments go in the same order as the synchronous call: network id, then dealer
            ' code.
            Me.InvokeAsync("ConnectionImportMandatoryFieldList", New Object() {NetworkId, strDealerCode}, Me.ConnectionImportMandatoryFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionImportMandatoryFieldListOperationCompleted(ByVal arg As Object)
            ' If nobody is subscribed, the mandatory-field list is lost.
            If (Not (Me.ConnectionImportMandatoryFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation and user state on to the typed event
                ' arguments.
                RaiseEvent ConnectionImportMandatoryFieldListCompleted(Me, New ConnectionImportMandatoryFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveConnectionConfiguration", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveConnectionConfiguration(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges carries the configuration edits to save, and the DataSet the service
            ' returns comes back as a separate object, so the caller's own DataSet is not updated
            ' by this call.
            Dim results() As Object = Me.Invoke("SaveConnectionConfiguration", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveConnectionConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts a save with no user state, which allows only one pending asynchronous save of
            ' this kind at a time.
            Me.SaveConnectionConfigurationAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveConnectionConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for configuration saves.
            If (Me.SaveConnectionConfigurationOperationCompleted Is Nothing) Then
                Me.SaveConnectionConfigurationOperationCompleted = AddressOf Me.OnSaveConnectionConfigurationOperationCompleted
            End If
            ' The save finishes in the background; its outcome reaches the caller only through
            ' SaveConnectionConfigurationCompleted.
            Me.InvokeAsync("SaveConnectionConfiguration", New Object() {dsChanges, strDealerCode}, Me.SaveConnectionConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveConnectionConfigurationOperationCompleted(ByVal arg As Object)
            ' A save error is dropped unseen when no handler is attached, so callers relying on it
            ' must subscribe first.
            If (Not (Me.SaveConnectionConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Error value passed here is how a failed asynchronous save is reported
                ' instead of an exception.
                RaiseEvent SaveConnectionConfigurationCompleted(Me, New SaveConnectionConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveItemReceivingConfiguration", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveItemReceivingConfiguration(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as the connection save above, but the message is
            ' SaveItemReceivingConfiguration, so the server handles it separately.
            Dim results() As Object = Me.Invoke("SaveItemReceivingConfiguration", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveItemReceivingConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload passing a Nothing user state.
            Me.SaveItemReceivingConfigurationAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveItemReceivingConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is specific to item-receiving saves, so their completions never
            ' mix with connection saves.
            If (Me.SaveItemReceivingConfigurationOperationCompleted Is Nothing) Then
                Me.SaveItemReceivingConfigurationOperationCompleted = AddressOf Me.OnSaveItemReceivingConfigurationOperationCompleted
            End If
            ' Argument order dsChanges then strDealerCode matches the synchronous version.
            Me.InvokeAsync("SaveItemReceivingConfiguration", New Object() {dsChanges, strDealerCode}, Me.SaveItemReceivingConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveItemReceivingConfigurationOperationCompleted(ByVal arg As Object)
            ' Returns without raising when nobody listens.
            If (Not (Me.SaveItemReceivingConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the save result and any error to the item-receiving Completed event.
                RaiseEvent SaveItemReceivingConfigurationCompleted(Me, New SaveItemReceivingConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveConnectionConfigurationDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveConnectionConfigurationDetail(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Saves detail rows of a connection configuration, sent as a separate message from the
            ' header save above; the two calls are independent requests, so each reports its own
            ' result.
            Dim results() As Object = Me.Invoke("SaveConnectionConfigurationDetail", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveConnectionConfigurationDetailAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with no user state.
            Me.SaveConnectionConfigurationDetailAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveConnectionConfigurationDetailAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion handler once for detail saves.
            If (Me.SaveConnectionConfigurationDetailOperationCompleted Is Nothing) Then
                Me.SaveConnectionConfigurationDetailOperationCompleted = AddressOf Me.OnSaveConnectionConfigurationDetailOperationCompleted
            End If
            ' Runs the detail save in the background and reports through its own Completed event.
            Me.InvokeAsync("SaveConnectionConfigurationDetail", New Object() {dsChanges, strDealerCode}, Me.SaveConnectionConfigurationDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveConnectionConfigurationDetailOperationCompleted(ByVal arg As Object)
            ' No handler means the detail save's outcome is discarded.
            If (Not (Me.SaveConnectionConfigurationDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values on unchanged.
                RaiseEvent SaveConnectionConfigurationDetailCompleted(Me, New SaveConnectionConfigurationDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveItemReceivingConfigurationDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveItemReceivingConfigurationDetail(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Detail counterpart of the item-receiving save, sent as its own message with the same
            ' two arguments.
            Dim results() As Object = Me.Invoke("SaveItemReceivingConfigurationDetail", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveItemReceivingConfigurationDetailAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload with a Nothing user state.
            Me.SaveItemReceivingConfigurationDetailAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveItemReceivingConfigurationDetailAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for item-receiving detail saves.
            If (Me.SaveItemReceivingConfigurationDetailOperationCompleted Is Nothing) Then
                Me.SaveItemReceivingConfigurationDetailOperationCompleted = AddressOf Me.OnSaveItemReceivingConfigurationDetailOperationCompleted
            End If
            ' Parameter order must match the synchronous call above.
            Me.InvokeAsync("SaveItemReceivingConfigurationDetail", New Object() {dsChanges, strDealerCode}, Me.SaveItemReceivingConfigurationDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveItemReceivingConfigurationDetailOperationCompleted(ByVal arg As Object)
            ' The result is dropped when no handler is attached.
            If (Not (Me.SaveItemReceivingConfigurationDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the outcome through the detail-specific Completed event.
                RaiseEvent SaveItemReceivingConfigurationDetailCompleted(Me, New SaveItemReceivingConfigurationDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionConfigurationList(ByVal networkId As Integer, ByVal ConnectionConfigurationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes a network id and a configuration id, both Integers and both always sent,
            ' followed by the dealer code; how the service treats particular id values is decided
            ' on the server.
            Dim results() As Object = Me.Invoke("ConnectionConfigurationList", New Object() {networkId, ConnectionConfigurationId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionConfigurationListAsync(ByVal networkId As Integer, ByVal ConnectionConfigurationId As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state, allowing one pending asynchronous list call of
            ' this kind at a time.
            Me.ConnectionConfigurationListAsync(networkId, ConnectionConfigurationId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionConfigurationListAsync(ByVal networkId As Integer, ByVal ConnectionConfigurationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on first use and reused afterwards.
            If (Me.ConnectionConfigurationListOperationCompleted Is Nothing) Then
                Me.ConnectionConfigurationListOperationCompleted = AddressOf Me.OnConnectionConfigurationListOperationCompleted
            End If
            ' The three values are sent in the same order as the synchronous call.
            Me.InvokeAsync("ConnectionConfigurationList", New Object() {networkId, ConnectionConfigurationId, strDealerCode}, Me.ConnectionConfigurationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionConfigurationListOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ConnectionConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results so a handler can read the returned configuration list.
                RaiseEvent ConnectionConfigurationListCompleted(Me, New ConnectionConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierConfigurationList(ByVal SupplierId As Integer, ByVal ConfigId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends supplier id, config id and dealer code in that order and returns the DataSet
            ' from element 0 of the response.
            Dim results() As Object = Me.Invoke("SupplierConfigurationList", New Object() {SupplierId, ConfigId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierConfigurationListAsync(ByVal SupplierId As Integer, ByVal ConfigId As Integer, ByVal strDealerCode As String)
            ' Forwards to the four-argument overload with a Nothing user state, so only one such
            ' call can be pending at a time.
            Me.SupplierConfigurationListAsync(SupplierId, ConfigId, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
