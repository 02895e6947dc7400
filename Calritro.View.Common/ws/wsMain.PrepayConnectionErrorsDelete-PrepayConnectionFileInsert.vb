' Client-side SOAP proxy members of the partial wsMain class; each wraps one web method of the
' wsMain service that takes a dealer code plus other arguments and answers with a DataSet. Every
' operation comes as a trio: a blocking function that passes the method name and an argument array
' to Invoke and casts the first result; an Async overload pair that hands the same array to
' InvokeAsync along with a cached completion delegate; and a private callback that wraps the
' library's InvokeCompletedEventArgs in the operation's own typed args and raises its Completed
' event. Per operation, the shared state is the lazily assigned delegate field and the event's
' backing field, both held by the proxy instance. A handler must be attached to the Completed
' event before an Async call finishes, or its result is dropped. Option Strict Off lets callers
' pass wider numeric types into the Short and Integer parameters, so range problems surface at run
' time instead of as compile errors.
Option Strict Off
Option Explicit On


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the PrepayConnectionUpdate operation. The library calls it with
        ''' the finished call's InvokeCompletedEventArgs typed as Object, because the
        ''' SendOrPostCallback delegate that InvokeAsync takes accepts a single Object.
        ''' </summary>
        Private Sub OnPrepayConnectionUpdateOperationCompleted(ByVal arg As Object)
            ' PrepayConnectionUpdateCompletedEvent is the hidden delegate field VB generates for
            ' the event, and it is Nothing while no handler is attached. Testing it first avoids
            ' building event args that nobody would receive.
            If (Not (Me.PrepayConnectionUpdateCompletedEvent) Is Nothing) Then
                ' A failed or cancelled call still reaches this point. It is reported through
                ' Error or Cancelled on the event args rather than thrown here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run on the thread that runs this callback. InvokeAsync posts the
                ' callback through the AsyncOperation it creates when the call starts, so under a
                ' UI synchronization context the handlers run on the thread that began the call.
                RaiseEvent PrepayConnectionUpdateCompleted(Me, New PrepayConnectionUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionErrorsDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionErrorsDelete(ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this class's proxy method with exactly this name, including the SOAP
            ' action and namespaces in the attribute above. It then serializes the array
            ' positionally against that method's parameters, so the string and the element order
            ' must match the signature: ImportRef first, then strDealerCode. The call blocks until
            ' the response arrives and throws on failure, for example a SoapException for a server
            ' fault.
            Dim results() As Object = Me.Invoke("PrepayConnectionErrorsDelete", New Object() {ImportRef, strDealerCode})
            ' Invoke's result array holds the return value at index 0, followed by any ByRef
            ' values. This method has none of those, so only index 0 is read. If the response
            ' carries no DataSet, results(0) is Nothing, and so is the value returned here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionErrorsDeleteAsync(ByVal ImportRef As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState. The caller then has no token to tell this call's
            ' completion apart from another PrepayConnectionErrorsDelete call on the same proxy.
            Me.PrepayConnectionErrorsDeleteAsync(ImportRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionErrorsDeleteAsync(ByVal ImportRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first Async call and reused afterwards. Every
            ' PrepayConnectionErrorsDelete call on this instance therefore completes through the
            ' same callback and the same event.
            If (Me.PrepayConnectionErrorsDeleteOperationCompleted Is Nothing) Then
                Me.PrepayConnectionErrorsDeleteOperationCompleted = AddressOf Me.OnPrepayConnectionErrorsDeleteOperationCompleted
            End If
            ' Returns at once and sends the request in the background, with the same argument
            ' order as the synchronous form. userState is passed through unchanged and comes back
            ' as UserState on the completed-event args.
            Me.InvokeAsync("PrepayConnectionErrorsDelete", New Object() {ImportRef, strDealerCode}, Me.PrepayConnectionErrorsDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data into
        ''' PrepayConnectionErrorsDeleteCompletedEventArgs. Results is the same kind of array the
        ''' synchronous form reads, with the DataSet at index 0.
        ''' </summary>
        Private Sub OnPrepayConnectionErrorsDeleteOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the call finishes, nothing keeps the result for
            ' later; it is simply discarded.
            If (Not (Me.PrepayConnectionErrorsDeleteCompletedEvent) Is Nothing) Then
                ' Cast back from Object; the library always passes this type to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged, so handlers must check
                ' Error and Cancelled before using the DataSet.
                RaiseEvent PrepayConnectionErrorsDeleteCompleted(Me, New PrepayConnectionErrorsDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportErrorList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportErrorList(ByVal dschanges As System.Data.DataSet, ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' dschanges travels in the request as a whole DataSet, so its row count drives the
            ' message size. FileRefNo, NetworkId and strDealerCode follow it in the order the
            ' signature declares, which Invoke relies on.
            Dim results() As Object = Me.Invoke("ConnectionImportErrorList", New Object() {dschanges, FileRefNo, NetworkId, strDealerCode})
            ' Index 0 holds the service's returned DataSet. This is a separate object from
            ' dschanges, which the call does not replace.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportErrorListAsync(ByVal dschanges As System.Data.DataSet, ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String)
            ' Convenience overload that passes Nothing as userState to the
            ' four-argument-plus-state form.
            Me.ConnectionImportErrorListAsync(dschanges, FileRefNo, NetworkId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportErrorListAsync(ByVal dschanges As System.Data.DataSet, ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy one-time hookup of the completion callback for ConnectionImportErrorList,
            ' shared by all later calls on this proxy.
            If (Me.ConnectionImportErrorListOperationCompleted Is Nothing) Then
                Me.ConnectionImportErrorListOperationCompleted = AddressOf Me.OnConnectionImportErrorListOperationCompleted
            End If
            ' The argument array must keep the same order as in the synchronous
            ' ConnectionImportErrorList, because both paths resolve the same method metadata by
            ' name.
            Me.InvokeAsync("ConnectionImportErrorList", New Object() {dschanges, FileRefNo, NetworkId, strDealerCode}, Me.ConnectionImportErrorListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ConnectionImportErrorList call, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnConnectionImportErrorListOperationCompleted(ByVal arg As Object)
            ' Reads the compiler-generated backing field of ConnectionImportErrorListCompleted;
            ' Nothing means no subscribers.
            If (Not (Me.ConnectionImportErrorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in the operation-specific args type so handlers
                ' can read a typed result.
                RaiseEvent ConnectionImportErrorListCompleted(Me, New ConnectionImportErrorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportSettingList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportSettingList(ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' NetworkId is an Integer here and is serialized as a 32-bit value. The array order
            ' (NetworkId, then strDealerCode) must mirror the parameter list.
            Dim results() As Object = Me.Invoke("ConnectionImportSettingList", New Object() {NetworkId, strDealerCode})
            ' The settings come back as a DataSet, or Nothing if the response has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportSettingListAsync(ByVal NetworkId As Integer, ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing.
            Me.ConnectionImportSettingListAsync(NetworkId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportSettingListAsync(ByVal NetworkId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigns the callback only when the field is still Nothing, so repeat calls do not
            ' rebuild the delegate.
            If (Me.ConnectionImportSettingListOperationCompleted Is Nothing) Then
                Me.ConnectionImportSettingListOperationCompleted = AddressOf Me.OnConnectionImportSettingListOperationCompleted
            End If
            ' Queues the request and returns without waiting. The result arrives only through
            ' ConnectionImportSettingListCompleted.
            Me.InvokeAsync("ConnectionImportSettingList", New Object() {NetworkId, strDealerCode}, Me.ConnectionImportSettingListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ConnectionImportSettingList, invoked by the library when the
        ''' background call ends.
        ''' </summary>
        Private Sub OnConnectionImportSettingListOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call produces no visible effect.
            If (Not (Me.ConnectionImportSettingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds typed event args from the untyped completion data and raises the event to
                ' all current handlers.
                RaiseEvent ConnectionImportSettingListCompleted(Me, New ConnectionImportSettingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportSettingsSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportSettingsSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' ds is sent to the service and a DataSet is returned. The returned object is a new
            ' deserialized instance, so changes the service makes are not reflected in ds unless
            ' the caller merges or reads the result.
            Dim results() As Object = Me.Invoke("ConnectionImportSettingsSave", New Object() {ds, strDealerCode})
            ' Index 0 of Invoke's result array is the return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportSettingsSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ConnectionImportSettingsSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportSettingsSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per proxy instance serves every ConnectionImportSettingsSave call.
            If (Me.ConnectionImportSettingsSaveOperationCompleted Is Nothing) Then
                Me.ConnectionImportSettingsSaveOperationCompleted = AddressOf Me.OnConnectionImportSettingsSaveOperationCompleted
            End If
            ' Same ordering rule as the synchronous save: ds first, then strDealerCode.
            Me.InvokeAsync("ConnectionImportSettingsSave", New Object() {ds, strDealerCode}, Me.ConnectionImportSettingsSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the library's completion data to ConnectionImportSettingsSaveCompleted.
        ''' </summary>
        Private Sub OnConnectionImportSettingsSaveOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing is subscribed.
            If (Not (Me.ConnectionImportSettingsSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive Error and Cancelled as well as the result, so a failed save is
                ' only visible by checking them.
                RaiseEvent ConnectionImportSettingsSaveCompleted(Me, New ConnectionImportSettingsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnknownMainSharerUpgradeMigrateTarifsForNetw"& _ 
            "ork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnknownMainSharerUpgradeMigrateTarifsForNetwork(ByVal networkID As Short, ByVal TarifType As Short, ByVal connectionTypeID As Short, ByVal strDealerCode As String) As System.Data.DataSet
            ' networkID, TarifType and connectionTypeID are Short here, unlike the Integer
            ' NetworkId elsewhere in the class. With Option Strict Off, passing an Integer such as
            ' 40000 throws OverflowException at the call site before any request is built, since
            ' Short holds only -32768 to 32767.
            Dim results() As Object = Me.Invoke("GetUnknownMainSharerUpgradeMigrateTarifsForNetwork", New Object() {networkID, TarifType, connectionTypeID, strDealerCode})
            ' The cast returns the service's DataSet, or Nothing when the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(ByVal networkID As Short, ByVal TarifType As Short, ByVal connectionTypeID As Short, ByVal strDealerCode As String)
            ' Same overflow rule as the synchronous form applies when callers pass wider values
            ' into these Short parameters.
            Me.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(networkID, TarifType, connectionTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUnknownMainSharerUpgradeMigrateTarifsForNetworkAsync(ByVal networkID As Short, ByVal TarifType As Short, ByVal connectionTypeID As Short, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is set on first use and kept for the lifetime of the proxy.
            If (Me.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted Is Nothing) Then
                Me.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted = AddressOf Me.OnGetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted
            End If
            ' The four values are boxed into the array in signature order; InvokeAsync serializes
            ' them against the metadata found by this method name.
            Me.InvokeAsync("GetUnknownMainSharerUpgradeMigrateTarifsForNetwork", New Object() {networkID, TarifType, connectionTypeID, strDealerCode}, Me.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetUnknownMainSharerUpgradeMigrateTarifsForNetwork.
        ''' </summary>
        Private Sub OnGetUnknownMainSharerUpgradeMigrateTarifsForNetworkOperationCompleted(ByVal arg As Object)
            ' Nothing in the backing field means no handler is attached, so there is no one to
            ' notify.
            If (Not (Me.GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's event with typed args built from the four completion
                ' values.
                RaiseEvent GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompleted(Me, New GetUnknownMainSharerUpgradeMigrateTarifsForNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportList(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' FileRefNo, NetworkId and strDealerCode are sent in this order. The same three
            ' arguments in the same order feed ConnectionImportHistoryList, so the two calls can
            ' share caller-side values.
            Dim results() As Object = Me.Invoke("ConnectionImportList", New Object() {FileRefNo, NetworkId, strDealerCode})
            ' Returns the list DataSet at index 0, or Nothing if absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportListAsync(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String)
            ' Nothing as userState, so concurrent ConnectionImportList calls cannot be told apart
            ' on completion.
            Me.ConnectionImportListAsync(FileRefNo, NetworkId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportListAsync(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the shared completion delegate only once per proxy.
            If (Me.ConnectionImportListOperationCompleted Is Nothing) Then
                Me.ConnectionImportListOperationCompleted = AddressOf Me.OnConnectionImportListOperationCompleted
            End If
            ' Non-blocking; the outcome is delivered only through ConnectionImportListCompleted.
            Me.InvokeAsync("ConnectionImportList", New Object() {FileRefNo, NetworkId, strDealerCode}, Me.ConnectionImportListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Library-invoked completion handler for ConnectionImportList.
        ''' </summary>
        Private Sub OnConnectionImportListOperationCompleted(ByVal arg As Object)
            ' Guards against raising into an empty handler list.
            If (Not (Me.ConnectionImportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach handlers unchanged and are not thrown here.
                RaiseEvent ConnectionImportListCompleted(Me, New ConnectionImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportHistoryList(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same argument shape as ConnectionImportList, but a different SOAP action and method
            ' name, so the two must not be swapped.
            Dim results() As Object = Me.Invoke("ConnectionImportHistoryList", New Object() {FileRefNo, NetworkId, strDealerCode})
            ' Index 0 holds the history DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportHistoryListAsync(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the state token.
            Me.ConnectionImportHistoryListAsync(FileRefNo, NetworkId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionImportHistoryListAsync(ByVal FileRefNo As String, ByVal NetworkId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, reused delegate for ConnectionImportHistoryList completions.
            If (Me.ConnectionImportHistoryListOperationCompleted Is Nothing) Then
                Me.ConnectionImportHistoryListOperationCompleted = AddressOf Me.OnConnectionImportHistoryListOperationCompleted
            End If
            ' The array order must match the synchronous history call exactly.
            Me.InvokeAsync("ConnectionImportHistoryList", New Object() {FileRefNo, NetworkId, strDealerCode}, Me.ConnectionImportHistoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion data into the history-specific event.
        ''' </summary>
        Private Sub OnConnectionImportHistoryListOperationCompleted(ByVal arg As Object)
            ' No subscribers means the result is discarded.
            If (Not (Me.ConnectionImportHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this proxy as sender, so one handler can serve several proxies.
                RaiseEvent ConnectionImportHistoryListCompleted(Me, New ConnectionImportHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ThreeConnectionFileInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ThreeConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the whole ds together with ImportRef and strDealerCode. The same
            ' three-argument shape is shared by the TMobile, Dealer and Orange inserts, which
            ' differ only by method name and SOAP action.
            Dim results() As Object = Me.Invoke("ThreeConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode})
            ' Returns whatever DataSet the service sends back; it is not the ds that was passed
            ' in.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ThreeConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ThreeConnectionFileInsertAsync(ds, ImportRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ThreeConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time hookup of the ThreeConnectionFileInsert completion callback.
            If (Me.ThreeConnectionFileInsertOperationCompleted Is Nothing) Then
                Me.ThreeConnectionFileInsertOperationCompleted = AddressOf Me.OnThreeConnectionFileInsertOperationCompleted
            End If
            ' Because ds is serialized when the request is built in the background, changing ds
            ' before completion is not guaranteed to leave the sent data unchanged.
            Me.InvokeAsync("ThreeConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode}, Me.ThreeConnectionFileInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for ThreeConnectionFileInsert.
        ''' </summary>
        Private Sub OnThreeConnectionFileInsertOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field for subscribers.
            If (Not (Me.ThreeConnectionFileInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the result, or the error when the insert failed.
                RaiseEvent ThreeConnectionFileInsertCompleted(Me, New ThreeConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TMobileConnectionFileInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TMobileConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same ds, ImportRef, strDealerCode order as the other file inserts, but a distinct
            ' method name that Invoke uses to find the metadata.
            Dim results() As Object = Me.Invoke("TMobileConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode})
            ' Cast of the returned value at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TMobileConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String)
            ' Forwards with Nothing.
            Me.TMobileConnectionFileInsertAsync(ds, ImportRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TMobileConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is reused across all TMobileConnectionFileInsert calls on this
            ' instance.
            If (Me.TMobileConnectionFileInsertOperationCompleted Is Nothing) Then
                Me.TMobileConnectionFileInsertOperationCompleted = AddressOf Me.OnTMobileConnectionFileInsertOperationCompleted
            End If
            ' Returns immediately; completion arrives only through the event.
            Me.InvokeAsync("TMobileConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode}, Me.TMobileConnectionFileInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for TMobileConnectionFileInsert.
        ''' </summary>
        Private Sub OnTMobileConnectionFileInsertOperationCompleted(ByVal arg As Object)
            ' Skips creating args when nothing listens.
            If (Not (Me.TMobileConnectionFileInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's event with the forwarded completion values.
                RaiseEvent TMobileConnectionFileInsertCompleted(Me, New TMobileConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionFileInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Dealer variant of the file insert, with the same argument order and return type.
            Dim results() As Object = Me.Invoke("DealerConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode})
            ' The DataSet answered by the service, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.DealerConnectionFileInsertAsync(ds, ImportRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily assigns the shared DealerConnectionFileInsert callback.
            If (Me.DealerConnectionFileInsertOperationCompleted Is Nothing) Then
                Me.DealerConnectionFileInsertOperationCompleted = AddressOf Me.OnDealerConnectionFileInsertOperationCompleted
            End If
            ' The argument array mirrors the synchronous signature.
            Me.InvokeAsync("DealerConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode}, Me.DealerConnectionFileInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for DealerConnectionFileInsert.
        ''' </summary>
        Private Sub OnDealerConnectionFileInsertOperationCompleted(ByVal arg As Object)
            ' Nothing means no handler is attached, so the result is dropped.
            If (Not (Me.DealerConnectionFileInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must inspect Error and Cancelled before trusting the result.
                RaiseEvent DealerConnectionFileInsertCompleted(Me, New DealerConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OrangeConnectionFileInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrangeConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Orange variant, again ds, ImportRef and strDealerCode in signature order.
            Dim results() As Object = Me.Invoke("OrangeConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode})
            ' Returns index 0 cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OrangeConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String)
            ' Forwards with Nothing.
            Me.OrangeConnectionFileInsertAsync(ds, ImportRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OrangeConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal ImportRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per proxy instance for OrangeConnectionFileInsert.
            If (Me.OrangeConnectionFileInsertOperationCompleted Is Nothing) Then
                Me.OrangeConnectionFileInsertOperationCompleted = AddressOf Me.OnOrangeConnectionFileInsertOperationCompleted
            End If
            ' Queued call; the outcome arrives through OrangeConnectionFileInsertCompleted.
            Me.InvokeAsync("OrangeConnectionFileInsert", New Object() {ds, ImportRef, strDealerCode}, Me.OrangeConnectionFileInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for OrangeConnectionFileInsert.
        ''' </summary>
        Private Sub OnOrangeConnectionFileInsertOperationCompleted(ByVal arg As Object)
            ' Guard on the generated backing field.
            If (Not (Me.OrangeConnectionFileInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args wrap the four completion values unchanged.
                RaiseEvent OrangeConnectionFileInsertCompleted(Me, New OrangeConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionFileInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionFileInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike the other file inserts, this one takes no ImportRef: only ds and
            ' strDealerCode are sent, in that order.
            Dim results() As Object = Me.Invoke("PrepayConnectionFileInsert", New Object() {ds, strDealerCode})
            ' Index 0 of the result array is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the two-argument-plus-state form.
            Me.PrepayConnectionFileInsertAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionFileInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the PrepayConnectionFileInsert completion delegate on first use only.
            If (Me.PrepayConnectionFileInsertOperationCompleted Is Nothing) Then
                Me.PrepayConnectionFileInsertOperationCompleted = AddressOf Me.OnPrepayConnectionFileInsertOperationCompleted
            End If
            ' The two-element array must match the synchronous signature, since both calls resolve
            ' the same method metadata by name.
            Me.InvokeAsync("PrepayConnectionFileInsert", New Object() {ds, strDealerCode}, Me.PrepayConnectionFileInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for PrepayConnectionFileInsert.
        ''' </summary>
        Private Sub OnPrepayConnectionFileInsertOperationCompleted(ByVal arg As Object)
            ' With no subscribers, nothing is raised and the result is lost.
            If (Not (Me.PrepayConnectionFileInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender and the forwarded result, error,
                ' cancel flag and state.
                RaiseEvent PrepayConnectionFileInsertCompleted(Me, New PrepayConnectionFileInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
