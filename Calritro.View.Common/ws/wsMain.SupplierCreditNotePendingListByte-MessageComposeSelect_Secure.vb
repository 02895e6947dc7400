' Client-side SOAP proxy calls to one web service, covering pending supplier credit note lists (as
' bytes or as a DataSet), credit note select, save, search, export, import, reference validation
' and print data, plus one message call that carries an authentication header. Most operations
' come as three parts: a blocking function that calls Invoke and casts the first result, a pair of
' Async overloads that start InvokeAsync, and a private completion callback that raises the
' matching Completed event. Each operation keeps its own callback delegate field, set on the first
' async call and reused afterwards. Results reach the caller either as the function's return value
' or through the event's arguments, never both.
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
        ''' InvokeAsync runs this callback for an AdjustmentCategoryUpdate call once it ends,
        ''' posting it through the synchronization context captured when the call began. Under a UI
        ''' context, handlers of the Completed event therefore run on that UI thread.
        ''' </summary>
        Private Sub OnAdjustmentCategoryUpdateOperationCompleted(ByVal arg As Object)
            ' VB keeps attached handlers in the hidden AdjustmentCategoryUpdateCompletedEvent
            ' field. When nobody has subscribed it is Nothing, and the outcome, including any
            ' error, is dropped without notice.
            If (Not (Me.AdjustmentCategoryUpdateCompletedEvent) Is Nothing) Then
                ' The argument is typed Object only to fit the SendOrPostCallback signature.
                ' InvokeAsync supplies an InvokeCompletedEventArgs, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A SOAP fault or
                ' a transport failure arrives in Error instead of being thrown here.
                RaiseEvent AdjustmentCategoryUpdateCompleted(Me, New AdjustmentCategoryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNotePendingListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNotePendingListByte(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks until the response arrives. The name string must equal this method's
            ' name, because the proxy finds the method's SOAP action and serialization settings by
            ' it. Values are matched to the signature by position. In wrapped literal style each
            ' one is written as a child element named after its parameter, so renaming
            ' iLoggedinSite or strDealerCode changes the XML the service receives.
            Dim results() As Object = Me.Invoke("SupplierCreditNotePendingListByte", New Object() {iLoggedinSite, strDealerCode})
            ' results(0) holds the return value, which the serializer has already decoded from
            ' base64 text into bytes. A SOAP fault makes Invoke throw before this line. A missing
            ' return element comes back as Nothing, so callers should allow for that.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePendingListByteAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String)
            ' With Nothing as userState, overlapping calls cannot be told apart in the completion
            ' event. Use the other overload with a distinct object when several calls may be
            ' pending at once.
            Me.SupplierCreditNotePendingListByteAsync(iLoggedinSite, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePendingListByteAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept in this field. Later calls
            ' hand the same delegate to InvokeAsync instead of allocating a new one.
            If (Me.SupplierCreditNotePendingListByteOperationCompleted Is Nothing) Then
                Me.SupplierCreditNotePendingListByteOperationCompleted = AddressOf Me.OnSupplierCreditNotePendingListByteOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the request in the background. A non-Nothing
            ' userState must differ from that of every call still pending on this proxy, or
            ' InvokeAsync throws. The same object can later be given to CancelAsync to cancel this
            ' call, which then completes with Cancelled set.
            Me.InvokeAsync("SupplierCreditNotePendingListByte", New Object() {iLoggedinSite, strDealerCode}, Me.SupplierCreditNotePendingListByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback turns the finished byte-list call into the
        ''' SupplierCreditNotePendingListByteCompleted event, in the same way as the callback above.
        ''' </summary>
        Private Sub OnSupplierCreditNotePendingListByteOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the returned bytes and any error are discarded.
            If (Not (Me.SupplierCreditNotePendingListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays inside Results until a handler reads it from the event
                ' arguments.
                RaiseEvent SupplierCreditNotePendingListByteCompleted(Me, New SupplierCreditNotePendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNotePendingListForMana"& _ 
            "gerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNotePendingListForManagerByte(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six values go in signature order: site, dealer code, the two reference strings, then
            ' supplier and status IDs. Swapping iSupplierID and iStatusID here would still
            ' compile, yet each value would travel under the other's element name.
            Dim results() As Object = Me.Invoke("SupplierCreditNotePendingListForManagerByte", New Object() {iLoggedinSite, strDealerCode, sSupplierReturnRef, sDespatchRef, iSupplierID, iStatusID})
            ' This is decoded the same way as the shorter pending-list call. The bytes are
            ' returned as received and are not read or checked here.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePendingListForManagerByteAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer)
            ' This overload passes Nothing as userState, so its completion carries no caller
            ' state.
            Me.SupplierCreditNotePendingListForManagerByteAsync(iLoggedinSite, strDealerCode, sSupplierReturnRef, sDespatchRef, iSupplierID, iStatusID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePendingListForManagerByteAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer, ByVal userState As Object)
            ' The delegate is built once, as for the other operations, and then shared by every
            ' later call to this method.
            If (Me.SupplierCreditNotePendingListForManagerByteOperationCompleted Is Nothing) Then
                Me.SupplierCreditNotePendingListForManagerByteOperationCompleted = AddressOf Me.OnSupplierCreditNotePendingListForManagerByteOperationCompleted
            End If
            ' The argument array must match the one in the blocking version exactly, or the async
            ' and blocking calls would send different requests for the same inputs.
            Me.InvokeAsync("SupplierCreditNotePendingListForManagerByte", New Object() {iLoggedinSite, strDealerCode, sSupplierReturnRef, sDespatchRef, iSupplierID, iStatusID}, Me.SupplierCreditNotePendingListForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises SupplierCreditNotePendingListForManagerByteCompleted when the
        ''' manager list call ends, on the context captured at the start.
        ''' </summary>
        Private Sub OnSupplierCreditNotePendingListForManagerByteOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the callback does nothing.
            If (Not (Me.SupplierCreditNotePendingListForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set and Results is not usable when the call failed. Handlers should
                ' check Error and Cancelled before reading the result.
                RaiseEvent SupplierCreditNotePendingListForManagerByteCompleted(Me, New SupplierCreditNotePendingListForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNotePendingList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNotePendingList(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String) As DataSet
            ' This returns the same pending listing as a DataSet rather than bytes. The serializer
            ' rebuilds it from the schema and data the service writes, so its tables and columns
            ' are whatever the server sent.
            Dim results() As Object = Me.Invoke("SupplierCreditNotePendingList", New Object() {iLoggedinSite, strDealerCode})
            ' The cast yields Nothing when the response has no DataSet element. Callers should
            ' check before reading Tables.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePendingListAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String)
            ' This is the no-state overload. It forwards to the three-argument version so that
            ' both share one code path.
            Me.SupplierCreditNotePendingListAsync(iLoggedinSite, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePendingListAsync(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is filled lazily. Until the first async call, it is Nothing.
            If (Me.SupplierCreditNotePendingListOperationCompleted Is Nothing) Then
                Me.SupplierCreditNotePendingListOperationCompleted = AddressOf Me.OnSupplierCreditNotePendingListOperationCompleted
            End If
            ' Completion is reported only through SupplierCreditNotePendingListCompleted. This
            ' call itself returns nothing.
            Me.InvokeAsync("SupplierCreditNotePendingList", New Object() {iLoggedinSite, strDealerCode}, Me.SupplierCreditNotePendingListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback is the bridge from InvokeAsync back to the caller's event for the DataSet
        ''' pending list.
        ''' </summary>
        Private Sub OnSupplierCreditNotePendingListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNotePendingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet inside Results is a fresh object built from the response and is
                ' shared by every handler of the event.
                RaiseEvent SupplierCreditNotePendingListCompleted(Me, New SupplierCreditNotePendingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteSelect(ByVal SupplierCredtiNoteID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As DataSet
            ' The element names come from the parameter names as written, including
            ' SupplierCredtiNoteID. Renaming that parameter would change the element the service
            ' reads, so the name must stay in step with the service.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteSelect", New Object() {SupplierCredtiNoteID, SupplierID, SiteID, strDealerCode})
            ' The selected credit note comes back as a DataSet newly built from the response.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSelectAsync(ByVal SupplierCredtiNoteID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' This forwards with Nothing as userState. The completion event can then be matched to
            ' its call only by timing.
            Me.SupplierCreditNoteSelectAsync(SupplierCredtiNoteID, SupplierID, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSelectAsync(ByVal SupplierCredtiNoteID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is assigned only while it is Nothing, so the first call's delegate remains
            ' in use afterwards.
            If (Me.SupplierCreditNoteSelectOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteSelectOperationCompleted = AddressOf Me.OnSupplierCreditNoteSelectOperationCompleted
            End If
            ' The four values go in signature order: credit note ID, supplier ID, site ID, then
            ' dealer code.
            Me.InvokeAsync("SupplierCreditNoteSelect", New Object() {SupplierCredtiNoteID, SupplierID, SiteID, strDealerCode}, Me.SupplierCreditNoteSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises SupplierCreditNoteSelectCompleted once the select call has finished
        ''' or failed.
        ''' </summary>
        Private Sub OnSupplierCreditNoteSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancellation appears as Cancelled = True, with no result to read.
                RaiseEvent SupplierCreditNoteSelectCompleted(Me, New SupplierCreditNoteSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteSave(ByVal dsChanges As DataSet, ByVal strDealerCode As String) As DataSet
            ' dsChanges travels as a diffgram, which carries each row's state and its original
            ' values along with the current ones. Rows already accepted with AcceptChanges are
            ' sent as unchanged. The DataSet returned is a separate object built from the
            ' response, not dsChanges updated in place.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteSave", New Object() {dsChanges, strDealerCode})
            ' Any values the service writes back reach the caller only through this returned
            ' DataSet, so the caller must merge them into its own copy if it needs them.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String)
            ' This is the stateless form of the async save.
            Me.SupplierCreditNoteSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The save callback is created once per proxy instance.
            If (Me.SupplierCreditNoteSaveOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteSaveOperationCompleted = AddressOf Me.OnSupplierCreditNoteSaveOperationCompleted
            End If
            ' dsChanges is serialized when the request is sent, not at this line. Editing it
            ' before the call finishes may change what is sent.
            Me.InvokeAsync("SupplierCreditNoteSave", New Object() {dsChanges, strDealerCode}, Me.SupplierCreditNoteSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback reports the end of an async save through SupplierCreditNoteSaveCompleted.
        ''' </summary>
        Private Sub OnSupplierCreditNoteSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save shows up only in Error. No exception reaches the code that called
                ' SupplierCreditNoteSaveAsync.
                RaiseEvent SupplierCreditNoteSaveCompleted(Me, New SupplierCreditNoteSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteSearch(ByVal Reference As String, ByVal SupplierID As Integer, ByVal strDealerCode As String) As DataSet
            ' Reference, SupplierID and strDealerCode are sent as separate elements. A Reference
            ' of Nothing is omitted from the request rather than sent as an empty element.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteSearch", New Object() {Reference, SupplierID, strDealerCode})
            ' The search results come back as a DataSet, or Nothing if the response has none.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSearchAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            ' This forwards to the overload that takes userState, using Nothing.
            Me.SupplierCreditNoteSearchAsync(Reference, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSearchAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' As for the other operations, the search callback field is set only once.
            If (Me.SupplierCreditNoteSearchOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteSearchOperationCompleted = AddressOf Me.OnSupplierCreditNoteSearchOperationCompleted
            End If
            ' The request values here must follow the same order as in the blocking search.
            Me.InvokeAsync("SupplierCreditNoteSearch", New Object() {Reference, SupplierID, strDealerCode}, Me.SupplierCreditNoteSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises SupplierCreditNoteSearchCompleted for async searches.
        ''' </summary>
        Private Sub OnSupplierCreditNoteSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments are filled from the completed invocation without inspecting
                ' the result.
                RaiseEvent SupplierCreditNoteSearchCompleted(Me, New SupplierCreditNoteSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteSearchWithTRNo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteSearchWithTRNo(ByVal Reference As String, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As DataSet
            ' This call adds TrackableNo as the third value, between SupplierID and strDealerCode,
            ' in step with the signature.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteSearchWithTRNo", New Object() {Reference, SupplierID, TrackableNo, strDealerCode})
            ' The cast and the Nothing case are handled as in the plain search.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSearchWithTRNoAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' No userState is passed along here.
            Me.SupplierCreditNoteSearchWithTRNoAsync(Reference, SupplierID, TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSearchWithTRNoAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate for this search variant is kept in its own field, separate from the
            ' plain search, so the two raise different events.
            If (Me.SupplierCreditNoteSearchWithTRNoOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteSearchWithTRNoOperationCompleted = AddressOf Me.OnSupplierCreditNoteSearchWithTRNoOperationCompleted
            End If
            ' This call completes through SupplierCreditNoteSearchWithTRNoCompleted only.
            Me.InvokeAsync("SupplierCreditNoteSearchWithTRNo", New Object() {Reference, SupplierID, TrackableNo, strDealerCode}, Me.SupplierCreditNoteSearchWithTRNoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback maps the finished search-with-number call onto its own event.
        ''' </summary>
        Private Sub OnSupplierCreditNoteSearchWithTRNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteSearchWithTRNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are passed along untouched.
                RaiseEvent SupplierCreditNoteSearchWithTRNoCompleted(Me, New SupplierCreditNoteSearchWithTRNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteSearchExport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteSearchExport(ByVal Reference As String, ByVal SupplierID As Integer, ByVal DespatchRef As String, ByVal SiteID As Integer, ByVal strDealerCode As String) As DataSet
            ' The five values go in the order Reference, SupplierID, DespatchRef, SiteID,
            ' strDealerCode. The two Integer values sit apart, so a swap would show in review.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteSearchExport", New Object() {Reference, SupplierID, DespatchRef, SiteID, strDealerCode})
            ' The export data comes back as a DataSet, to be turned into whatever output the
            ' caller produces.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSearchExportAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal DespatchRef As String, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' This stateless overload forwards with Nothing.
            Me.SupplierCreditNoteSearchExportAsync(Reference, SupplierID, DespatchRef, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSearchExportAsync(ByVal Reference As String, ByVal SupplierID As Integer, ByVal DespatchRef As String, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This callback field is set on first use, as for the other operations.
            If (Me.SupplierCreditNoteSearchExportOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteSearchExportOperationCompleted = AddressOf Me.OnSupplierCreditNoteSearchExportOperationCompleted
            End If
            ' The export request is sent in the background, and the result arrives through
            ' SupplierCreditNoteSearchExportCompleted.
            Me.InvokeAsync("SupplierCreditNoteSearchExport", New Object() {Reference, SupplierID, DespatchRef, SiteID, strDealerCode}, Me.SupplierCreditNoteSearchExportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises the export completion event when the call ends.
        ''' </summary>
        Private Sub OnSupplierCreditNoteSearchExportOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteSearchExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet through Results, together with Error and Cancelled.
                RaiseEvent SupplierCreditNoteSearchExportCompleted(Me, New SupplierCreditNoteSearchExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteSaveImport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteSaveImport(ByVal ds As DataSet, ByVal LogedInEmployeeID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As DataSet
            ' The imported data travels as a DataSet together with LogedInEmployeeID and
            ' SupplierID. The element for the employee uses that parameter name exactly as
            ' spelled.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteSaveImport", New Object() {ds, LogedInEmployeeID, SupplierID, strDealerCode})
            ' The service's reply to the import is returned as a new DataSet, separate from ds.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSaveImportAsync(ByVal ds As DataSet, ByVal LogedInEmployeeID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            ' This forwards to the state-taking overload with Nothing.
            Me.SupplierCreditNoteSaveImportAsync(ds, LogedInEmployeeID, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteSaveImportAsync(ByVal ds As DataSet, ByVal LogedInEmployeeID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The import callback is created once per proxy.
            If (Me.SupplierCreditNoteSaveImportOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteSaveImportOperationCompleted = AddressOf Me.OnSupplierCreditNoteSaveImportOperationCompleted
            End If
            ' ds is read when the request is written. Changing it while the call is pending can
            ' alter what is sent.
            Me.InvokeAsync("SupplierCreditNoteSaveImport", New Object() {ds, LogedInEmployeeID, SupplierID, strDealerCode}, Me.SupplierCreditNoteSaveImportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises SupplierCreditNoteSaveImportCompleted once the import finishes.
        ''' </summary>
        Private Sub OnSupplierCreditNoteSaveImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteSaveImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any failure of the import is reported only through Error in these arguments.
                RaiseEvent SupplierCreditNoteSaveImportCompleted(Me, New SupplierCreditNoteSaveImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteReferenceValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteReferenceValidation(ByVal sReference As String, ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String) As DataSet
            ' sReference and iSupplierCreditNoteID are sent together, so the service receives both
            ' the reference and which credit note it belongs to. Whatever the outcome, it comes
            ' back as a DataSet.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteReferenceValidation", New Object() {sReference, iSupplierCreditNoteID, strDealerCode})
            ' Callers read the validation outcome from the returned DataSet. Nothing means the
            ' response held no DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteReferenceValidationAsync(ByVal sReference As String, ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String)
            ' No userState is used here.
            Me.SupplierCreditNoteReferenceValidationAsync(sReference, iSupplierCreditNoteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNoteReferenceValidationAsync(ByVal sReference As String, ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is set lazily, once per proxy.
            If (Me.SupplierCreditNoteReferenceValidationOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteReferenceValidationOperationCompleted = AddressOf Me.OnSupplierCreditNoteReferenceValidationOperationCompleted
            End If
            ' The reply arrives through SupplierCreditNoteReferenceValidationCompleted.
            Me.InvokeAsync("SupplierCreditNoteReferenceValidation", New Object() {sReference, iSupplierCreditNoteID, strDealerCode}, Me.SupplierCreditNoteReferenceValidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises the validation completion event.
        ''' </summary>
        Private Sub OnSupplierCreditNoteReferenceValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNoteReferenceValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before using the DataSet in Results.
                RaiseEvent SupplierCreditNoteReferenceValidationCompleted(Me, New SupplierCreditNoteReferenceValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNotePrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNotePrintSelect(ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String) As DataSet
            ' This fetches print data for one credit note by ID and dealer code, returned as a
            ' DataSet.
            Dim results() As Object = Me.Invoke("SupplierCreditNotePrintSelect", New Object() {iSupplierCreditNoteID, strDealerCode})
            ' The DataSet is a new object built from the response each time this method is called.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePrintSelectAsync(ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String)
            ' This forwards with Nothing as userState.
            Me.SupplierCreditNotePrintSelectAsync(iSupplierCreditNoteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierCreditNotePrintSelectAsync(ByVal iSupplierCreditNoteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The print-select callback is created on first use and then reused.
            If (Me.SupplierCreditNotePrintSelectOperationCompleted Is Nothing) Then
                Me.SupplierCreditNotePrintSelectOperationCompleted = AddressOf Me.OnSupplierCreditNotePrintSelectOperationCompleted
            End If
            ' The result arrives later through SupplierCreditNotePrintSelectCompleted.
            Me.InvokeAsync("SupplierCreditNotePrintSelect", New Object() {iSupplierCreditNoteID, strDealerCode}, Me.SupplierCreditNotePrintSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback raises the print-select completion event.
        ''' </summary>
        Private Sub OnSupplierCreditNotePrintSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCreditNotePrintSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState reach handlers unchanged.
                RaiseEvent SupplierCreditNotePrintSelectCompleted(Me, New SupplierCreditNotePrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MessageComposeSelect_Secure", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function MessageComposeSelect_Secure(ByVal MessageID As Integer, ByVal strDealerCode As String) As DataSet
            ' The SoapHeader attribute makes the proxy read the member named
            ' cCalritroAuthenticationValue while building this request and send it as a SOAP
            ' header. That member must be assigned before the call. With the attribute's default
            ' direction the header goes to the service only, and nothing is read back into the
            ' member.
            Dim results() As Object = Me.Invoke("MessageComposeSelect_Secure", New Object() {MessageID, strDealerCode})
            ' The message data comes back as a DataSet, or Nothing when the response holds none.
            ' An authentication failure reported as a SOAP fault is thrown by Invoke before this
            ' line is reached.
            Return CType(results(0),DataSet)
        End Function
        
    End Class
    
End Namespace
