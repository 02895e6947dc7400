' Calls remote operations for self-invoice searches, dealer lookups, database update checks and
' dealer return receipts, offering each as a blocking function and as an event-based asynchronous
' pair. A blocking function packs its arguments into an object array in parameter order and passes
' it to the inherited Invoke. Invoke sends a wrapped, literal SOAP document request and returns an
' array: slot 0 holds the return value and later slots hold ByRef outputs in declaration order. An
' asynchronous call caches a completion callback in an instance field the first time it runs, then
' hands the request to InvokeAsync. When the request finishes, a private handler converts the
' library's completion arguments into an operation-specific event. State shared across calls is
' limited to those cached callbacks, the event subscriber lists and the inherited protocol
' settings.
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
        Public Overloads Sub SearchSelfInvoicesForPeriod2Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal userState As Object)
            ' The callback is created only on the first call and then reused, so later
            ' asynchronous calls do not allocate a new delegate. Any number of requests for this
            ' operation share the one cached callback, and each request is told apart by its
            ' userState.
            If (Me.SearchSelfInvoicesForPeriod2OperationCompleted Is Nothing) Then
                ' AddressOf on an instance method binds the callback to this proxy object.
                ' Completions are therefore routed back to this instance and raise its own event,
                ' not the event of another proxy.
                Me.SearchSelfInvoicesForPeriod2OperationCompleted = AddressOf Me.OnSearchSelfInvoicesForPeriod2OperationCompleted
            End If
            ' The array order must match the parameter order that Invoke uses for the named
            ' operation, because each slot is serialized as the part in that position. Swapping
            ' strDealerCode and DealerIDs, both strings, would still compile but would send each
            ' value under the wrong element. InvokeAsync returns at once, and the request runs in
            ' the background. The inherited protocol rejects a second outstanding call that reuses
            ' a non-Nothing userState already in flight.
            Me.InvokeAsync("SearchSelfInvoicesForPeriod2", New Object() {strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables}, Me.SearchSelfInvoicesForPeriod2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync runs this handler when the request finishes, whether it succeeds, faults or
        ''' is cancelled. The library posts it through the asynchronous operation captured at the
        ''' call, so in a Windows Forms or WPF client it runs on the thread that started the call.
        ''' </summary>
        Private Sub OnSearchSelfInvoicesForPeriod2OperationCompleted(ByVal arg As Object)
            ' Testing the implicit backing field of the event skips building the event arguments
            ' when nobody has subscribed. In that case the outcome, including any error, is
            ' silently dropped.
            If (Not (Me.SearchSelfInvoicesForPeriod2CompletedEvent) Is Nothing) Then
                ' The library always passes an InvokeCompletedEventArgs here, so this cast is
                ' expected to succeed. Results is the same slot-ordered object array that Invoke
                ' would have returned.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass straight through, so subscribers must check
                ' Error and Cancelled before reading any result. On failure, Results does not hold
                ' a usable reply.
                RaiseEvent SearchSelfInvoicesForPeriod2Completed(Me, New SearchSelfInvoicesForPeriod2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailSecondaryByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitialisationRetailSecondaryByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The four arguments go out in declared order. A SOAP fault from the service, or a
            ' transport failure, is raised here as an exception instead of being returned.
            Dim results() As Object = Me.Invoke("InitialisationRetailSecondaryByteList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode})
            ' The base64Binary element is decoded into raw bytes by the XML serializer before this
            ' cast. No further decoding or decompression is applied here, so the caller receives
            ' the bytes exactly as sent, and gets Nothing if the element was nil.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub InitialisationRetailSecondaryByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, which is fine for one pending call at a time.
            ' Callers running several overlapping requests should use the overload that takes a
            ' distinct userState per call.
            Me.InitialisationRetailSecondaryByteListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InitialisationRetailSecondaryByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The same lazy caching rule applies here. Because the field is set only when it is
            ' empty, a callback placed there earlier is kept and never replaced.
            If (Me.InitialisationRetailSecondaryByteListOperationCompleted Is Nothing) Then
                Me.InitialisationRetailSecondaryByteListOperationCompleted = AddressOf Me.OnInitialisationRetailSecondaryByteListOperationCompleted
            End If
            ' Same argument order as the blocking version. The byte array reply arrives later in
            ' slot 0 of the completion Results.
            Me.InvokeAsync("InitialisationRetailSecondaryByteList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode}, Me.InitialisationRetailSecondaryByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInitialisationRetailSecondaryByteListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply, or the error, is discarded, so a caller who starts
            ' the call before attaching a handler can lose the result.
            If (Not (Me.InitialisationRetailSecondaryByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InitialisationRetailSecondaryByteListCompleted(Me, New InitialisationRetailSecondaryByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBReadNewUpdates", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBReadNewUpdates(ByVal intCurrentVersion As Integer, ByRef intLatestVersion As Integer, ByRef strLatestVersionDescription As String) As String()
            ' intLatestVersion and strLatestVersionDescription are ByRef, so whatever values the
            ' caller holds are also sent in the request before they are overwritten below.
            Dim results() As Object = Me.Invoke("DBReadNewUpdates", New Object() {intCurrentVersion, intLatestVersion, strLatestVersionDescription})
            ' Slot 1 is the first ByRef parameter. For example, a reply array of {list, 7, "text"}
            ' sets intLatestVersion to 7, whatever was passed in. If the slot is Nothing, CType to
            ' Integer yields 0.
            intLatestVersion = CType(results(1),Integer)
            ' Slot 2 matches the second ByRef parameter in declaration order. Reordering the ByRef
            ' parameters would silently swap these assignments.
            strLatestVersionDescription = CType(results(2),String)
            ' The string array comes from slot 0 and is Nothing if the service returned a nil
            ' element.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DBReadNewUpdatesAsync(ByVal intCurrentVersion As Integer, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
            ' The asynchronous form takes the former ByRef values ByVal, so nothing is written
            ' back to the caller's variables. The updated values can only be read from the
            ' completion event's results.
            Me.DBReadNewUpdatesAsync(intCurrentVersion, intLatestVersion, strLatestVersionDescription, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DBReadNewUpdatesAsync(ByVal intCurrentVersion As Integer, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String, ByVal userState As Object)
            ' This callback is cached separately from every other operation, so each operation's
            ' completion goes only to its own event.
            If (Me.DBReadNewUpdatesOperationCompleted Is Nothing) Then
                Me.DBReadNewUpdatesOperationCompleted = AddressOf Me.OnDBReadNewUpdatesOperationCompleted
            End If
            ' The three values are sent the same way as in the blocking call. The reply slots 1
            ' and 2 carry the new version number and description to the completion handler.
            Me.InvokeAsync("DBReadNewUpdates", New Object() {intCurrentVersion, intLatestVersion, strLatestVersionDescription}, Me.DBReadNewUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDBReadNewUpdatesOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.DBReadNewUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DBReadNewUpdatesCompleted(Me, New DBReadNewUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdateAvailable", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBUpdateAvailable(ByRef bIsMandatory As Boolean, ByVal strDealerCode As String) As Boolean
            ' bIsMandatory is sent with its current value even though the reply overwrites it, so
            ' the server receives the caller's incoming flag as part of the request.
            Dim results() As Object = Me.Invoke("DBUpdateAvailable", New Object() {bIsMandatory, strDealerCode})
            ' If the reply slot is Nothing, converting it to Boolean gives False. A missing value
            ' is therefore read as not mandatory.
            bIsMandatory = CType(results(1),Boolean)
            ' The same rule holds for the return value. A nil reply in slot 0 becomes False,
            ' meaning no update available, and is not raised as an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DBUpdateAvailableAsync(ByVal bIsMandatory As Boolean, ByVal strDealerCode As String)
            ' bIsMandatory is ByVal here. The mandatory flag from the reply is available only
            ' through the completion event arguments.
            Me.DBUpdateAvailableAsync(bIsMandatory, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DBUpdateAvailableAsync(ByVal bIsMandatory As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DBUpdateAvailableOperationCompleted Is Nothing) Then
                Me.DBUpdateAvailableOperationCompleted = AddressOf Me.OnDBUpdateAvailableOperationCompleted
            End If
            ' The request carries the flag and the dealer code in the same order as the blocking
            ' call, which keeps the server's parameter mapping consistent between both forms.
            Me.InvokeAsync("DBUpdateAvailable", New Object() {bIsMandatory, strDealerCode}, Me.DBUpdateAvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OnDBUpdateAvailableOperationCompleted(ByVal arg As Object)
            If (Not (Me.DBUpdateAvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DBUpdateAvailableCompleted(Me, New DBUpdateAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdateAvailableWithDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBUpdateAvailableWithDetails(ByRef bIsMandatory As Boolean, ByRef dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The DataSet passed in is serialized into the request as well. Passing Nothing sends
            ' an empty or nil element, not an error.
            Dim results() As Object = Me.Invoke("DBUpdateAvailableWithDetails", New Object() {bIsMandatory, dsDealerDetails, strDealerCode})
            ' Slot 1 follows the first ByRef parameter, bIsMandatory, and a nil value becomes
            ' False.
            bIsMandatory = CType(results(1),Boolean)
            ' The reply builds a new DataSet, so the caller's variable ends up pointing to the
            ' deserialized object or to Nothing, and the DataSet passed in is not filled in place.
            dsDealerDetails = CType(results(2),System.Data.DataSet)
            ' The Boolean result comes from slot 0, while the two ByRef outputs come from slots 1
            ' and 2.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DBUpdateAvailableWithDetailsAsync(ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String)
            ' The DataSet is sent but never handed back through this overload. Read the returned
            ' details from the completion event instead.
            Me.DBUpdateAvailableWithDetailsAsync(bIsMandatory, dsDealerDetails, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DBUpdateAvailableWithDetailsAsync(ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DBUpdateAvailableWithDetailsOperationCompleted Is Nothing) Then
                Me.DBUpdateAvailableWithDetailsOperationCompleted = AddressOf Me.OnDBUpdateAvailableWithDetailsOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent. Changes made to it after this
            ' call returns may or may not be included, so callers should leave it untouched until
            ' completion.
            Me.InvokeAsync("DBUpdateAvailableWithDetails", New Object() {bIsMandatory, dsDealerDetails, strDealerCode}, Me.DBUpdateAvailableWithDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDBUpdateAvailableWithDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DBUpdateAvailableWithDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DBUpdateAvailableWithDetailsCompleted(Me, New DBUpdateAvailableWithDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerBusinessURL", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerBusinessURL(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single argument is sent. A server fault is thrown as an exception to the caller.
            Dim results() As Object = Me.Invoke("DealerBusinessURL", New Object() {strDealerCode})
            ' The DataSet is rebuilt from the serialized schema and data in the reply, and is
            ' Nothing if the service returned nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerBusinessURLAsync(ByVal strDealerCode As String)
            ' Forwards with no user state, so overlapping calls cannot be told apart in the
            ' completion handler.
            Me.DealerBusinessURLAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerBusinessURLAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerBusinessURLOperationCompleted Is Nothing) Then
                Me.DealerBusinessURLOperationCompleted = AddressOf Me.OnDealerBusinessURLOperationCompleted
            End If
            ' A different operation name selects a different request message, but the call goes
            ' out through the same inherited InvokeAsync machinery.
            Me.InvokeAsync("DealerBusinessURL", New Object() {strDealerCode}, Me.DealerBusinessURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerBusinessURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerBusinessURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerBusinessURLCompleted(Me, New DealerBusinessURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBUpdate(ByVal strDealerCode As String, ByVal intEmployeeID As Integer) As Boolean
            ' The dealer code and employee ID are sent in this order. Swapping the two would not
            ' compile, because the types differ.
            Dim results() As Object = Me.Invoke("DBUpdate", New Object() {strDealerCode, intEmployeeID})
            ' A nil reply converts to False, which callers cannot tell apart from a real False
            ' result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DBUpdateAsync(ByVal strDealerCode As String, ByVal intEmployeeID As Integer)
            ' Uses Nothing as userState, just like the other short overloads.
            Me.DBUpdateAsync(strDealerCode, intEmployeeID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DBUpdateAsync(ByVal strDealerCode As String, ByVal intEmployeeID As Integer, ByVal userState As Object)
            If (Me.DBUpdateOperationCompleted Is Nothing) Then
                Me.DBUpdateOperationCompleted = AddressOf Me.OnDBUpdateOperationCompleted
            End If
            ' The Boolean outcome arrives in slot 0 of the completion Results, and errors arrive
            ' in the event's Error property instead of being thrown.
            Me.InvokeAsync("DBUpdate", New Object() {strDealerCode, intEmployeeID}, Me.DBUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDBUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DBUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DBUpdateCompleted(Me, New DBUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBVersionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBVersionList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single dealer code is sent, and the reply carries one DataSet.
            Dim results() As Object = Me.Invoke("DBVersionList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DBVersionListAsync(ByVal strDealerCode As String)
            ' Forwards to the overload that accepts a userState.
            Me.DBVersionListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DBVersionListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DBVersionListOperationCompleted Is Nothing) Then
                Me.DBVersionListOperationCompleted = AddressOf Me.OnDBVersionListOperationCompleted
            End If
            ' The cached callback routes the reply to the version list handler and raises its
            ' event.
            Me.InvokeAsync("DBVersionList", New Object() {strDealerCode}, Me.DBVersionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDBVersionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DBVersionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DBVersionListCompleted(Me, New DBVersionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DBUpdateLock", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBUpdateLock(ByVal blLockUpdate As Boolean, ByVal strDealerCode As String) As Boolean
            ' blLockUpdate is sent first and the dealer code second, matching the parameter order
            ' of this function.
            Dim results() As Object = Me.Invoke("DBUpdateLock", New Object() {blLockUpdate, strDealerCode})
            ' The returned flag comes from slot 0. As with the other Boolean replies, a nil value
            ' is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DBUpdateLockAsync(ByVal blLockUpdate As Boolean, ByVal strDealerCode As String)
            ' Because userState is Nothing here, no caller state is attached to this request.
            Me.DBUpdateLockAsync(blLockUpdate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DBUpdateLockAsync(ByVal blLockUpdate As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DBUpdateLockOperationCompleted Is Nothing) Then
                Me.DBUpdateLockOperationCompleted = AddressOf Me.OnDBUpdateLockOperationCompleted
            End If
            ' The lock request runs in the background, and its Boolean reply is delivered only
            ' through the DBUpdateLockCompleted event.
            Me.InvokeAsync("DBUpdateLock", New Object() {blLockUpdate, strDealerCode}, Me.DBUpdateLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnDBUpdateLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.DBUpdateLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DBUpdateLockCompleted(Me, New DBUpdateLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnReceiveSelect(ByVal iSaleOrderId As Integer, ByVal strGRANumber As String, ByVal DealerID As Integer, ByVal strDealerCode As String, ByVal RONo As String) As System.Data.DataSet
            ' Five values go out in this order. Two string parameters, strGRANumber and RONo, are
            ' separated by integer and string parameters, so the array order must be kept in step
            ' with the signature when editing.
            Dim results() As Object = Me.Invoke("DealerReturnReceiveSelect", New Object() {iSaleOrderId, strGRANumber, DealerID, strDealerCode, RONo})
            ' The DataSet from slot 0 is returned directly without further checks.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveSelectAsync(ByVal iSaleOrderId As Integer, ByVal strGRANumber As String, ByVal DealerID As Integer, ByVal strDealerCode As String, ByVal RONo As String)
            ' Passes all five values through unchanged and adds Nothing for the user state.
            Me.DealerReturnReceiveSelectAsync(iSaleOrderId, strGRANumber, DealerID, strDealerCode, RONo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveSelectAsync(ByVal iSaleOrderId As Integer, ByVal strGRANumber As String, ByVal DealerID As Integer, ByVal strDealerCode As String, ByVal RONo As String, ByVal userState As Object)
            If (Me.DealerReturnReceiveSelectOperationCompleted Is Nothing) Then
                Me.DealerReturnReceiveSelectOperationCompleted = AddressOf Me.OnDealerReturnReceiveSelectOperationCompleted
            End If
            ' Uses the same array ordering as the blocking call. Keep both arrays in step if the
            ' signature changes.
            Me.InvokeAsync("DealerReturnReceiveSelect", New Object() {iSaleOrderId, strGRANumber, DealerID, strDealerCode, RONo}, Me.DealerReturnReceiveSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerReturnReceiveSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnReceiveSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnReceiveSelectCompleted(Me, New DealerReturnReceiveSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnReceiveDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnReceiveDetail(ByVal DealerReturnReceiveID As Integer, ByVal DealerReturnReceiveDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The detail ID is sent alongside the header ID. How the server treats a value such as
            ' 0 is decided remotely and is not visible in this code.
            Dim results() As Object = Me.Invoke("ListDealerReturnReceiveDetail", New Object() {DealerReturnReceiveID, DealerReturnReceiveDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnReceiveDetailAsync(ByVal DealerReturnReceiveID As Integer, ByVal DealerReturnReceiveDetailID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload that takes a userState, without adding any state of its
            ' own.
            Me.ListDealerReturnReceiveDetailAsync(DealerReturnReceiveID, DealerReturnReceiveDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnReceiveDetailAsync(ByVal DealerReturnReceiveID As Integer, ByVal DealerReturnReceiveDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListDealerReturnReceiveDetailOperationCompleted Is Nothing) Then
                Me.ListDealerReturnReceiveDetailOperationCompleted = AddressOf Me.OnListDealerReturnReceiveDetailOperationCompleted
            End If
            ' The three arguments are sent in order, and the reply DataSet is delivered through
            ' the completion event.
            Me.InvokeAsync("ListDealerReturnReceiveDetail", New Object() {DealerReturnReceiveID, DealerReturnReceiveDetailID, strDealerCode}, Me.ListDealerReturnReceiveDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnListDealerReturnReceiveDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListDealerReturnReceiveDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListDealerReturnReceiveDetailCompleted(Me, New ListDealerReturnReceiveDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveOpenSelected", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function DealerReturnReceiveOpenSelected(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the sale order ID and the dealer code are sent, and the reply is one DataSet in
            ' slot 0.
            Dim results() As Object = Me.Invoke("DealerReturnReceiveOpenSelected", New Object() {SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveOpenSelectedAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.DealerReturnReceiveOpenSelectedAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveOpenSelectedAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerReturnReceiveOpenSelectedOperationCompleted Is Nothing) Then
                Me.DealerReturnReceiveOpenSelectedOperationCompleted = AddressOf Me.OnDealerReturnReceiveOpenSelectedOperationCompleted
            End If
            ' Reuses the callback cached for this operation once it has been set.
            Me.InvokeAsync("DealerReturnReceiveOpenSelected", New Object() {SaleOrderID, strDealerCode}, Me.DealerReturnReceiveOpenSelectedOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerReturnReceiveOpenSelectedOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnReceiveOpenSelectedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnReceiveOpenSelectedCompleted(Me, New DealerReturnReceiveOpenSelectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveOpenSelectedCompressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnReceiveOpenSelectedCompressed(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six values are sent in declared order. The three Boolean flags and two integers sit
            ' between the first and last arguments, so a misplaced flag would compile without
            ' error and still send a wrong request.
            Dim results() As Object = Me.Invoke("DealerReturnReceiveOpenSelectedCompressed", New Object() {SaleOrderID, GetCustomerInfo, GetInvoiceData, InvoiceID, GetSaleData, strDealerCode})
            ' The reply is base64 text that the serializer decodes into bytes. Turning those bytes
            ' back into usable data is left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveOpenSelectedCompressedAsync(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String)
            ' Forwards to the seven-argument overload with no user state, which carries out the
            ' actual asynchronous request for this operation.
            Me.DealerReturnReceiveOpenSelectedCompressedAsync(SaleOrderID, GetCustomerInfo, GetInvoiceData, InvoiceID, GetSaleData, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
