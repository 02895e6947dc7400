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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataParamList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataParamList(ByVal dealerCode As String) As System.Data.DataSet
            ' The name string must match this method's own name, because Invoke finds the SOAP
            ' attribute and parameter list by reflecting on the method with that name. Renaming
            ' one without the other makes every call fail. The array must list arguments in the
            ' method's parameter order.
            Dim results() As Object = Me.Invoke("ExportDataParamList", New Object() {dealerCode})
            ' Invoke blocks the calling thread until the reply arrives or the proxy Timeout
            ' passes, so a call made on a Windows Forms thread freezes the form meanwhile. A
            ' server fault is thrown as SoapException and a network failure as WebException, so
            ' errors show up here as exceptions, not as an empty result. The single return value
            ' of the wrapped reply is in results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamListAsync(ByVal dealerCode As String)
            ' Passing Nothing as userState leaves the completed event with no way to tell this
            ' call from others of the same operation still running.
            Me.ExportDataParamListAsync(dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamListAsync(ByVal dealerCode As String, ByVal userState As Object)
            ' The test and the assignment are not locked, so two threads that start this operation
            ' at the same moment may each store a delegate. Both delegates point at the same
            ' method, so either one delivers the reply correctly.
            If (Me.ExportDataParamListOperationCompleted Is Nothing) Then
                ' The callback delegate is created on the first async call and then kept, so later
                ' calls of this operation reuse the same instance.
                Me.ExportDataParamListOperationCompleted = AddressOf Me.OnExportDataParamListOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply comes back through the stored callback.
            ' The event-based async pattern runs that callback on the synchronization context
            ' captured here, so a call started on a Windows Forms thread raises its completed
            ' event back on that thread.
            Me.InvokeAsync("ExportDataParamList", New Object() {dealerCode}, Me.ExportDataParamListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync takes its callback as a SendOrPostCallback, whose only parameter is Object.
        ''' That is why the completion data arrives untyped here and has to be cast before use.
        ''' </summary>
        Private Sub OnExportDataParamListOperationCompleted(ByVal arg As Object)
            ' The field tested here is the hidden delegate behind the ExportDataParamListCompleted
            ' event. When no handler is attached, the reply and any error it carries are dropped
            ' without notice.
            If (Not (Me.ExportDataParamListCompletedEvent) Is Nothing) Then
                ' The cast works because InvokeAsync passes an InvokeCompletedEventArgs to this
                ' callback. If this method were called directly with any other object, the cast
                ' would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so a handler must check them before
                ' reading the result. userState comes back as given, so a caller running several
                ' calls at once can tell the replies apart.
                RaiseEvent ExportDataParamListCompleted(Me, New ExportDataParamListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataParamSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataParamSelect(ByVal commandID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' commandID is boxed into the Object array and sent as an integer element. Arguments
            ' are matched by position, so the order commandID then dealerCode must follow the
            ' parameter list.
            Dim results() As Object = Me.Invoke("ExportDataParamSelect", New Object() {commandID, dealerCode})
            ' If the reply holds no DataSet, results(0) is Nothing and CType returns Nothing
            ' instead of throwing. Callers of every DataSet-returning method here should therefore
            ' allow for a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamSelectAsync(ByVal commandID As Integer, ByVal dealerCode As String)
            ' Forwards to the three-argument overload with Nothing as userState. CancelAsync picks
            ' calls by their userState, so a call started this way cannot later be cancelled on
            ' its own.
            Me.ExportDataParamSelectAsync(commandID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamSelectAsync(ByVal commandID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own completion delegate field. The first async call of
            ' ExportDataParamSelect creates this one, whether or not any other operation has run
            ' before it.
            If (Me.ExportDataParamSelectOperationCompleted Is Nothing) Then
                Me.ExportDataParamSelectOperationCompleted = AddressOf Me.OnExportDataParamSelectOperationCompleted
            End If
            ' A new argument array is built for every call, so each request in flight holds its
            ' own values. Starting a second call does not change the arguments of one already
            ' under way.
            Me.InvokeAsync("ExportDataParamSelect", New Object() {commandID, dealerCode}, Me.ExportDataParamSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the ExportDataParamSelect reply, fault or cancellation is ready. It runs on
        ''' the synchronization context captured when the async call started.
        ''' </summary>
        Private Sub OnExportDataParamSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportDataParamSelectCompletedEvent) Is Nothing) Then
                ' invokeArgs.Results is the same Object array that the synchronous method reads,
                ' so the reply's DataSet is its first element.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An exception thrown by a handler of this event escapes from this callback on the
                ' captured context. It does not return to the code that started the call.
                RaiseEvent ExportDataParamSelectCompleted(Me, New ExportDataParamSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataParamTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataParamTypeList(ByVal dealerCode As String) As System.Data.DataSet
            ' dealerCode is the only argument, so the array has one element. The server receives
            ' it under the element name dealerCode, taken from the parameter.
            Dim results() As Object = Me.Invoke("ExportDataParamTypeList", New Object() {dealerCode})
            ' The DataSet is deserialized from the reply, so it shares no rows or tables with any
            ' DataSet already held on the client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamTypeListAsync(ByVal dealerCode As String)
            ' Starts ExportDataParamTypeList without a userState. The result then reaches the
            ' caller only through the ExportDataParamTypeListCompleted event.
            Me.ExportDataParamTypeListAsync(dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamTypeListAsync(ByVal dealerCode As String, ByVal userState As Object)
            ' The field stays Nothing until the first async call of this operation, and this check
            ' depends on that to create the delegate only once.
            If (Me.ExportDataParamTypeListOperationCompleted Is Nothing) Then
                Me.ExportDataParamTypeListOperationCompleted = AddressOf Me.OnExportDataParamTypeListOperationCompleted
            End If
            ' The synchronous and async paths send the same operation name and the same argument
            ' array. They reach the same server operation and differ only in how the reply comes
            ' back.
            Me.InvokeAsync("ExportDataParamTypeList", New Object() {dealerCode}, Me.ExportDataParamTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event is raised only once, at this point, so a handler attached after the reply has
        ''' been processed never receives it.
        ''' </summary>
        Private Sub OnExportDataParamTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportDataParamTypeListCompletedEvent) Is Nothing) Then
                ' Cancelled is True when the call was stopped through CancelAsync before it
                ' finished. In that case the handler has no reply to read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataParamTypeListCompleted(Me, New ExportDataParamTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataCommandSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataCommandSave(ByVal dsExportData As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' The DataSet goes into the request with its schema and its rows as a diffgram, so
            ' each row's state (Added, Modified, Deleted) travels with it.
            Dim results() As Object = Me.Invoke("ExportDataCommandSave", New Object() {dsExportData, dealerCode})
            ' In Visual Basic, CType of Nothing to Integer gives 0. A reply with no value
            ' therefore reads as 0 and cannot be told apart from a real zero result.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandSaveAsync(ByVal dsExportData As System.Data.DataSet, ByVal dealerCode As String)
            ' The DataSet reference passes straight through to the full overload. No copy is made
            ' at this step.
            Me.ExportDataCommandSaveAsync(dsExportData, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandSaveAsync(ByVal dsExportData As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate created here stays in the field for the life of this proxy instance.
            ' Later ExportDataCommandSave calls reuse it.
            If (Me.ExportDataCommandSaveOperationCompleted Is Nothing) Then
                Me.ExportDataCommandSaveOperationCompleted = AddressOf Me.OnExportDataCommandSaveOperationCompleted
            End If
            ' The DataSet is held by reference in this array, and the request may be written after
            ' InvokeAsync returns. The caller should therefore leave dsExportData unchanged until
            ' the completed event fires.
            Me.InvokeAsync("ExportDataCommandSave", New Object() {dsExportData, dealerCode}, Me.ExportDataCommandSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an ExportDataCommandSave call. The Integer the server returns is
        ''' boxed inside Results rather than passed as a typed value.
        ''' </summary>
        Private Sub OnExportDataCommandSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportDataCommandSaveCompletedEvent) Is Nothing) Then
                ' When the call failed, Error holds the SoapException or WebException that the
                ' synchronous form would have thrown, and Results carries no usable reply.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataCommandSaveCompleted(Me, New ExportDataCommandSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataAuditDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataAuditDetailSave(ByVal dsExportDetails As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' Same shape as ExportDataCommandSave: a DataSet and a dealer code go out, and one
            ' Integer comes back. Only the operation name and the first parameter's name differ.
            Dim results() As Object = Me.Invoke("ExportDataAuditDetailSave", New Object() {dsExportDetails, dealerCode})
            ' A missing value becomes 0 through this CType, just as in the other Integer-returning
            ' operations.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataAuditDetailSaveAsync(ByVal dsExportDetails As System.Data.DataSet, ByVal dealerCode As String)
            ' Passes Nothing as userState, so overlapping audit-detail saves cannot be told apart
            ' in their completed events.
            Me.ExportDataAuditDetailSaveAsync(dsExportDetails, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataAuditDetailSaveAsync(ByVal dsExportDetails As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' Uses its own delegate field, separate from ExportDataCommandSave's, so the replies
            ' of the two save operations go to different events.
            If (Me.ExportDataAuditDetailSaveOperationCompleted Is Nothing) Then
                Me.ExportDataAuditDetailSaveOperationCompleted = AddressOf Me.OnExportDataAuditDetailSaveOperationCompleted
            End If
            ' dsExportDetails is held by reference until the request is written, so changing it
            ' before the completed event can affect what is sent.
            Me.InvokeAsync("ExportDataAuditDetailSave", New Object() {dsExportDetails, dealerCode}, Me.ExportDataAuditDetailSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a handler on ExportDataAuditDetailSaveCompleted, a failed save made through the
        ''' async path goes unnoticed.
        ''' </summary>
        Private Sub OnExportDataAuditDetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportDataAuditDetailSaveCompletedEvent) Is Nothing) Then
                ' Error, Cancelled and UserState are copied from invokeArgs unchanged into the
                ' event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataAuditDetailSaveCompleted(Me, New ExportDataAuditDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetExportedData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExportedData(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String) As System.Data.DataSet
            ' The DataSet that comes back is a new instance built from the reply, not dsData, so
            ' anything the server changes or adds appears only in the return value.
            Dim results() As Object = Me.Invoke("GetExportedData", New Object() {dsData, dealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetExportedDataAsync(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String)
            ' Starts GetExportedData with no userState. The reply DataSet reaches the caller only
            ' through the GetExportedDataCompleted event.
            Me.GetExportedDataAsync(dsData, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetExportedDataAsync(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily here and then kept in its field for every later
            ' GetExportedData call.
            If (Me.GetExportedDataOperationCompleted Is Nothing) Then
                Me.GetExportedDataOperationCompleted = AddressOf Me.OnGetExportedDataOperationCompleted
            End If
            ' The async form carries the same two arguments as the synchronous one. The DataSet
            ' rebuilt from the reply reaches the handler through the event and is never written
            ' back into dsData.
            Me.InvokeAsync("GetExportedData", New Object() {dsData, dealerCode}, Me.GetExportedDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the GetExportedData reply arrives. The returned DataSet sits in Results at
        ''' index 0, just as in the synchronous path.
        ''' </summary>
        Private Sub OnGetExportedDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExportedDataCompletedEvent) Is Nothing) Then
                ' The cast depends on InvokeAsync having been the caller. This method has no other
                ' caller in this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExportedDataCompleted(Me, New GetExportedDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetExportedDataCompressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExportedDataCompressed(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String) As System.Data.DataSet
            ' This has the same parameters and return type as GetExportedData, so a call site can
            ' switch between the two without other changes.
            Dim results() As Object = Me.Invoke("GetExportedDataCompressed", New Object() {dsData, dealerCode})
            ' On the client side, the only difference from GetExportedData is the operation name
            ' sent. The request and the returned DataSet are serialized the same way, so whatever
            ' separates the two operations happens on the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetExportedDataCompressedAsync(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String)
            ' Forwards with Nothing as userState, so this call cannot be cancelled alone through
            ' CancelAsync.
            Me.GetExportedDataCompressedAsync(dsData, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetExportedDataCompressedAsync(ByVal dsData As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' Has its own delegate field, kept apart from GetExportedData's, so replies of the two
            ' operations never mix.
            If (Me.GetExportedDataCompressedOperationCompleted Is Nothing) Then
                Me.GetExportedDataCompressedOperationCompleted = AddressOf Me.OnGetExportedDataCompressedOperationCompleted
            End If
            ' Passes dsData by reference into the argument array. The DataSet should stay
            ' unchanged until the completed event, because the request may be written after this
            ' line returns.
            Me.InvokeAsync("GetExportedDataCompressed", New Object() {dsData, dealerCode}, Me.GetExportedDataCompressedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of a GetExportedDataCompressed call and forwards it to its own completed
        ''' event, not to GetExportedDataCompleted.
        ''' </summary>
        Private Sub OnGetExportedDataCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExportedDataCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExportedDataCompressedCompleted(Me, New GetExportedDataCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataLookupsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataLookupsList(ByVal dataTypeID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' dataTypeID goes first and dealerCode second, matching the parameter list. Swapping
            ' them in the array would put each value under the wrong element.
            Dim results() As Object = Me.Invoke("ExportDataLookupsList", New Object() {dataTypeID, dealerCode})
            ' The reply DataSet is a new instance. It is Nothing if the server sent no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataLookupsListAsync(ByVal dataTypeID As Integer, ByVal dealerCode As String)
            ' Starts ExportDataLookupsList without a userState. Overlapping lookups then need some
            ' other way to be told apart.
            Me.ExportDataLookupsListAsync(dataTypeID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataLookupsListAsync(ByVal dataTypeID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and reused by every later ExportDataLookupsList
            ' call on this proxy instance.
            If (Me.ExportDataLookupsListOperationCompleted Is Nothing) Then
                Me.ExportDataLookupsListOperationCompleted = AddressOf Me.OnExportDataLookupsListOperationCompleted
            End If
            ' Both arguments are copied into a new array here, so later changes to the caller's
            ' variables do not reach this request.
            Me.InvokeAsync("ExportDataLookupsList", New Object() {dataTypeID, dealerCode}, Me.ExportDataLookupsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured synchronization context. A handler for a call started on a form
        ''' thread can therefore update controls directly.
        ''' </summary>
        Private Sub OnExportDataLookupsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportDataLookupsListCompletedEvent) Is Nothing) Then
                ' Cancelled becomes True only when CancelAsync was called with this call's
                ' userState before the reply arrived.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataLookupsListCompleted(Me, New ExportDataLookupsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationLogSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkIntegrationLogSave(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' The synchronous form makes even a log write wait for the full round trip. The Async
            ' overload returns at once and reports through NetworkIntegrationLogSaveCompleted.
            Dim results() As Object = Me.Invoke("NetworkIntegrationLogSave", New Object() {data, dealerCode})
            ' A missing Integer in the reply reads as 0 after this CType, the same as in the other
            ' Integer-returning operations.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationLogSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String)
            ' Starts the log save without a userState. The caller can still learn the outcome only
            ' if a handler is attached to NetworkIntegrationLogSaveCompleted.
            Me.NetworkIntegrationLogSaveAsync(data, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationLogSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' The field is filled on the first async log save and kept afterwards, so this branch
            ' runs at most once per proxy in normal single-threaded use.
            If (Me.NetworkIntegrationLogSaveOperationCompleted Is Nothing) Then
                Me.NetworkIntegrationLogSaveOperationCompleted = AddressOf Me.OnNetworkIntegrationLogSaveOperationCompleted
            End If
            ' The async form may be called with no handler attached to
            ' NetworkIntegrationLogSaveCompleted. The completion callback then drops both the
            ' reply and any error.
            Me.InvokeAsync("NetworkIntegrationLogSave", New Object() {data, dealerCode}, Me.NetworkIntegrationLogSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of a network-integration log save. Any failure is reported only through
        ''' Error in the event arguments, never as a thrown exception.
        ''' </summary>
        Private Sub OnNetworkIntegrationLogSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkIntegrationLogSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NetworkIntegrationLogSaveCompleted(Me, New NetworkIntegrationLogSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EPaymentIntegrationLogSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EPaymentIntegrationLogSave(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' Takes the same parameters and returns the same Integer as NetworkIntegrationLogSave.
            ' Only the operation name sent to the server differs.
            Dim results() As Object = Me.Invoke("EPaymentIntegrationLogSave", New Object() {data, dealerCode})
            ' A reply with no value becomes 0 through this CType, indistinguishable from a real
            ' zero.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EPaymentIntegrationLogSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String)
            ' Forwards with Nothing as userState to the three-argument overload below.
            Me.EPaymentIntegrationLogSaveAsync(data, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EPaymentIntegrationLogSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' This delegate field belongs to EPaymentIntegrationLogSave alone. Its replies are
            ' never routed to the EPaymentIntegrationSave event.
            If (Me.EPaymentIntegrationLogSaveOperationCompleted Is Nothing) Then
                Me.EPaymentIntegrationLogSaveOperationCompleted = AddressOf Me.OnEPaymentIntegrationLogSaveOperationCompleted
            End If
            ' data is held by reference until the request is written, so it should stay unchanged
            ' until EPaymentIntegrationLogSaveCompleted is raised.
            Me.InvokeAsync("EPaymentIntegrationLogSave", New Object() {data, dealerCode}, Me.EPaymentIntegrationLogSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is attached, a failed log save goes unnoticed through this path.
        ''' </summary>
        Private Sub OnEPaymentIntegrationLogSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.EPaymentIntegrationLogSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EPaymentIntegrationLogSaveCompleted(Me, New EPaymentIntegrationLogSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EPaymentIntegrationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EPaymentIntegrationSave(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As System.Data.DataSet
            ' Unlike the log saves, which return an Integer, this save returns a DataSet, so the
            ' caller gets rows back from the server rather than a count. It is a new instance, not
            ' data.
            Dim results() As Object = Me.Invoke("EPaymentIntegrationSave", New Object() {data, dealerCode})
            ' If the reply carries no DataSet, this returns Nothing, so callers need to check for
            ' it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EPaymentIntegrationSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String)
            ' Starts EPaymentIntegrationSave with no userState. The returned DataSet arrives only
            ' through EPaymentIntegrationSaveCompleted.
            Me.EPaymentIntegrationSaveAsync(data, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EPaymentIntegrationSaveAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first async save and kept in this field for all later
            ' calls of this operation.
            If (Me.EPaymentIntegrationSaveOperationCompleted Is Nothing) Then
                Me.EPaymentIntegrationSaveOperationCompleted = AddressOf Me.OnEPaymentIntegrationSaveOperationCompleted
            End If
            ' The request is built from data when it is written, which may happen after
            ' InvokeAsync returns. Edits made to data before completion can therefore end up in
            ' what is sent.
            Me.InvokeAsync("EPaymentIntegrationSave", New Object() {data, dealerCode}, Me.EPaymentIntegrationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an EPaymentIntegrationSave call. The DataSet built from the reply is
        ''' the first element of Results.
        ''' </summary>
        Private Sub OnEPaymentIntegrationSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.EPaymentIntegrationSaveCompletedEvent) Is Nothing) Then
                ' The handler must check Error and Cancelled before reading the result, because
                ' the event args carry whatever invokeArgs held.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EPaymentIntegrationSaveCompleted(Me, New EPaymentIntegrationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EPaymentIntegrationGet", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EPaymentIntegrationGet(ByVal SaleOrderID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' Request elements take their parameter names, so the server receives SaleOrderID
            ' spelled with this exact capitalization, followed by dealerCode.
            Dim results() As Object = Me.Invoke("EPaymentIntegrationGet", New Object() {SaleOrderID, dealerCode})
            ' The DataSet is deserialized from the reply and is Nothing when the reply carries
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EPaymentIntegrationGetAsync(ByVal SaleOrderID As Integer, ByVal dealerCode As String)
            ' Forwards with Nothing as userState, so a caller looking up several sale orders at
            ' once cannot tell their completed events apart by state.
            Me.EPaymentIntegrationGetAsync(SaleOrderID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EPaymentIntegrationGetAsync(ByVal SaleOrderID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first async lookup and reused afterwards.
            If (Me.EPaymentIntegrationGetOperationCompleted Is Nothing) Then
                Me.EPaymentIntegrationGetOperationCompleted = AddressOf Me.OnEPaymentIntegrationGetOperationCompleted
            End If
            ' SaleOrderID is boxed into a new Object array for each call, so overlapping lookups
            ' each keep their own value.
            Me.InvokeAsync("EPaymentIntegrationGet", New Object() {SaleOrderID, dealerCode}, Me.EPaymentIntegrationGetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of an EPaymentIntegrationGet call and raises
        ''' EPaymentIntegrationGetCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnEPaymentIntegrationGetOperationCompleted(ByVal arg As Object)
            If (Not (Me.EPaymentIntegrationGetCompletedEvent) Is Nothing) Then
                ' The cast depends on InvokeAsync passing an InvokeCompletedEventArgs, which is
                ' the only way this private method is reached in this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EPaymentIntegrationGetCompleted(Me, New EPaymentIntegrationGetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleBasePickListPrintAllow", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleBasePickListPrintAllow(ByVal channelName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' In the wrapped literal style each request element is named after its parameter, so
            ' the XML carries strDealerCode here rather than dealerCode. Renaming a parameter
            ' changes what the server receives.
            Dim results() As Object = Me.Invoke("SaleBasePickListPrintAllow", New Object() {channelName, strDealerCode})
            ' The whole reply is read and deserialized before this line runs, so a large DataSet
            ' keeps the calling thread blocked for all of that time.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleBasePickListPrintAllowAsync(ByVal channelName As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState. channelName and strDealerCode pass on unchanged.
            Me.SaleBasePickListPrintAllowAsync(channelName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleBasePickListPrintAllowAsync(ByVal channelName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' This operation has its own delegate field. The first async call creates the
            ' delegate, and later calls reuse it.
            If (Me.SaleBasePickListPrintAllowOperationCompleted Is Nothing) Then
                Me.SaleBasePickListPrintAllowOperationCompleted = AddressOf Me.OnSaleBasePickListPrintAllowOperationCompleted
            End If
            ' The element names in the request come from channelName and strDealerCode, exactly as
            ' in the synchronous form.
            Me.InvokeAsync("SaleBasePickListPrintAllow", New Object() {channelName, strDealerCode}, Me.SaleBasePickListPrintAllowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of a SaleBasePickListPrintAllow call. The DataSet from the reply sits in
        ''' Results at index 0.
        ''' </summary>
        Private Sub OnSaleBasePickListPrintAllowOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleBasePickListPrintAllowCompletedEvent) Is Nothing) Then
                ' Cancelled is True only when the call was cancelled through CancelAsync with this
                ' call's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleBasePickListPrintAllowCompleted(Me, New SaleBasePickListPrintAllowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDesPatchAndInvoiceUpdatet", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDesPatchAndInvoiceUpdatet(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name must stay exactly as spelled here and in the attribute, because
            ' the server matches requests on it. Arguments are sent in the order ds, SaleOrderID,
            ' strDealerCode.
            Dim results() As Object = Me.Invoke("SaleOrderDesPatchAndInvoiceUpdatet", New Object() {ds, SaleOrderID, strDealerCode})
            ' ds is not updated in place. The returned DataSet is a separate instance holding the
            ' server's reply, and it is Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDesPatchAndInvoiceUpdatetAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            ' This overload passes Nothing as userState, so its completed event cannot be told
            ' apart from other overlapping calls of this operation.
            Me.SaleOrderDesPatchAndInvoiceUpdatetAsync(ds, SaleOrderID, strDealerCode, Nothing)
        End Sub
        
    End Class

End Namespace
