' Client-side SOAP proxy calls to a remote service for message search, reading and composing, and
' for listing, completing and re-statusing dealer returns. Most operations come as a triple: a
' blocking function packs its arguments into an object array, calls Invoke and casts element 0 of
' the reply; two Async overloads feed one worker that lazily wires a per-operation callback
' delegate and calls InvokeAsync; and a private callback turns the framework's
' InvokeCompletedEventArgs into an operation-specific event. The delegate fields and event
' handlers are state kept on the proxy instance and shared by every call made through it.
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
        Public Overloads Sub MessageComposeSelect_SecureAsync(ByVal MessageID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as the user state means the completed event cannot tell overlapping
            ' calls apart, and no token is available for cancelling this particular call.
            Me.MessageComposeSelect_SecureAsync(MessageID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MessageComposeSelect_SecureAsync(ByVal MessageID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and then reused by every
            ' later call on this proxy, so all responses for this operation arrive through the
            ' same callback.
            If (Me.MessageComposeSelect_SecureOperationCompleted Is Nothing) Then
                Me.MessageComposeSelect_SecureOperationCompleted = AddressOf Me.OnMessageComposeSelect_SecureOperationCompleted
            End If
            ' InvokeAsync returns at once. The service reply, a fault or a transport failure is
            ' later handed to the callback rather than thrown here. The object array must keep the
            ' same order as the operation's parameter list, because its elements are serialized by
            ' position.
            Me.InvokeAsync("MessageComposeSelect_Secure", New Object() {MessageID, strDealerCode}, Me.MessageComposeSelect_SecureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The framework calls this when the asynchronous request ends. It posts the call through
        ''' the synchronization context captured when InvokeAsync started, so in a UI application
        ''' handlers run on the thread that began the call.
        ''' </summary>
        Private Sub OnMessageComposeSelect_SecureOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the reply, including any error, is silently dropped.
            If (Not (Me.MessageComposeSelect_SecureCompletedEvent) Is Nothing) Then
                ' The framework always hands this callback an InvokeCompletedEventArgs, so the
                ' narrowing cast does not fail here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded, together with Error, Cancelled and the
                ' caller's user state. When the call failed, Error holds the exception and Results
                ' cannot be relied on.
                RaiseEvent MessageComposeSelect_SecureCompleted(Me, New MessageComposeSelect_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MessageSearchSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MessageSearchSelect(ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. The framework looks up the SOAP attribute by
            ' this method name, so the string must match the function's own name. With wrapped
            ' literal style each parameter name becomes an XML element name, so renaming a
            ' parameter changes the message sent. Faults surface as SoapException and network
            ' failures as WebException.
            Dim results() As Object = Me.Invoke("MessageSearchSelect", New Object() {SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode})
            ' Element 0 of the reply array is the operation's return value. If the service returns
            ' an empty element, the cast yields Nothing instead of an empty DataSet, so callers
            ' should check for it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MessageSearchSelectAsync(ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String)
            ' This overload supplies Nothing as the user state and relies on the fuller overload
            ' below for wiring.
            Me.MessageSearchSelectAsync(SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MessageSearchSelectAsync(ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is wired lazily, exactly as for the other operations; the field
            ' persists for the lifetime of this proxy.
            If (Me.MessageSearchSelectOperationCompleted Is Nothing) Then
                Me.MessageSearchSelectOperationCompleted = AddressOf Me.OnMessageSearchSelectOperationCompleted
            End If
            ' The twelve values are placed in the same order as in the blocking call above.
            ' Swapping two values of the same type, such as the dates or the Boolean flags, would
            ' still compile but send wrong filters.
            Me.InvokeAsync("MessageSearchSelect", New Object() {SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode}, Me.MessageSearchSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises MessageSearchSelectCompleted once per finished asynchronous search.
        ''' </summary>
        Private Sub OnMessageSearchSelectOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the search result is discarded.
            If (Not (Me.MessageSearchSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet from the forwarded results; the cancel flag and error
                ' travel alongside it.
                RaiseEvent MessageSearchSelectCompleted(Me, New MessageSearchSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MessageReadSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MessageReadSelect(ByVal MessageID As Integer, ByVal RecipientEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation is read by message id and recipient employee id, scoped by the dealer
            ' code. Element 0 of the reply is returned as a DataSet.
            Dim results() As Object = Me.Invoke("MessageReadSelect", New Object() {MessageID, RecipientEmployeeID, strDealerCode})
            ' A missing result element gives Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MessageReadSelectAsync(ByVal MessageID As Integer, ByVal RecipientEmployeeID As Integer, ByVal strDealerCode As String)
            ' This overload uses no user state, so concurrent reads cannot be distinguished in the
            ' completion handler.
            Me.MessageReadSelectAsync(MessageID, RecipientEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MessageReadSelectAsync(ByVal MessageID As Integer, ByVal RecipientEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once and shared by all asynchronous reads on this instance.
            If (Me.MessageReadSelectOperationCompleted Is Nothing) Then
                Me.MessageReadSelectOperationCompleted = AddressOf Me.OnMessageReadSelectOperationCompleted
            End If
            ' The argument order here must stay identical to the blocking MessageReadSelect above.
            Me.InvokeAsync("MessageReadSelect", New Object() {MessageID, RecipientEmployeeID, strDealerCode}, Me.MessageReadSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This converts the generic completion data into the read-specific event.
        ''' </summary>
        Private Sub OnMessageReadSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.MessageReadSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed to the handler unchanged.
                RaiseEvent MessageReadSelectCompleted(Me, New MessageReadSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MessageComposeUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MessageComposeUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as DataSet XML, and the reply is deserialized into a new
            ' DataSet. The caller's DataSet is not updated in place; any server-side changes
            ' appear only in the returned object.
            Dim results() As Object = Me.Invoke("MessageComposeUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is whatever the service placed in element 0, or Nothing when it
            ' is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MessageComposeUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' This overload forwards with a Nothing user state.
            Me.MessageComposeUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MessageComposeUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The update callback is wired lazily and only once per proxy.
            If (Me.MessageComposeUpdateOperationCompleted Is Nothing) Then
                Me.MessageComposeUpdateOperationCompleted = AddressOf Me.OnMessageComposeUpdateOperationCompleted
            End If
            ' The DataSet is serialized when the request is written, so changing dsChanges right
            ' after this call could affect what is sent.
            Me.InvokeAsync("MessageComposeUpdate", New Object() {dsChanges, strDealerCode}, Me.MessageComposeUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relays completion of an asynchronous compose update.
        ''' </summary>
        Private Sub OnMessageComposeUpdateOperationCompleted(ByVal arg As Object)
            ' Without subscribers, both the returned DataSet and any failure are lost.
            If (Not (Me.MessageComposeUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MessageComposeUpdateCompleted(Me, New MessageComposeUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MessageSearchUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MessageSearchUpdate(ByVal dsChanges As System.Data.DataSet, ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' One round trip sends the pending changes and the search filters together. The reply
            ' is a single DataSet, so the caller does not need a separate MessageSearchSelect
            ' after saving.
            Dim results() As Object = Me.Invoke("MessageSearchUpdate", New Object() {dsChanges, SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode})
            ' Element 0 holds the refreshed result set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MessageSearchUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String)
            ' Thirteen arguments are forwarded with Nothing as user state; the order must match
            ' the blocking version.
            Me.MessageSearchUpdateAsync(dsChanges, SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MessageSearchUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal SenderEmployeeID As Integer, ByVal RecipientEmployeeID As Integer, ByVal RecipientSiteID As Integer, ByVal Subject As String, ByVal Contains As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bNonExpired As Boolean, ByVal bUnRead As Boolean, ByVal bNonIgnored As Boolean, ByVal bSent As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous call only.
            If (Me.MessageSearchUpdateOperationCompleted Is Nothing) Then
                Me.MessageSearchUpdateOperationCompleted = AddressOf Me.OnMessageSearchUpdateOperationCompleted
            End If
            ' The changes DataSet is first, followed by the same filter list used by
            ' MessageSearchSelect.
            Me.InvokeAsync("MessageSearchUpdate", New Object() {dsChanges, SenderEmployeeID, RecipientEmployeeID, RecipientSiteID, Subject, Contains, FromDate, ToDate, bNonExpired, bUnRead, bNonIgnored, bSent, strDealerCode}, Me.MessageSearchUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises MessageSearchUpdateCompleted with the combined save-and-search reply.
        ''' </summary>
        Private Sub OnMessageSearchUpdateOperationCompleted(ByVal arg As Object)
            ' The backing field check skips event construction when nobody is listening.
            If (Not (Me.MessageSearchUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MessageSearchUpdateCompleted(Me, New MessageSearchUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnSelect(ByVal strDealerCode As String, ByVal DealerReturnID As Integer, ByVal DealerID As Integer) As System.Data.DataSet
            ' The three values are sent in declaration order.
            Dim results() As Object = Me.Invoke("DealerReturnSelect", New Object() {strDealerCode, DealerReturnID, DealerID})
            ' The reply DataSet is cast from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSelectAsync(ByVal strDealerCode As String, ByVal DealerReturnID As Integer, ByVal DealerID As Integer)
            ' This forwards with Nothing as user state.
            Me.DealerReturnSelectAsync(strDealerCode, DealerReturnID, DealerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSelectAsync(ByVal strDealerCode As String, ByVal DealerReturnID As Integer, ByVal DealerID As Integer, ByVal userState As Object)
            ' The delegate is stored on first use and reused afterwards.
            If (Me.DealerReturnSelectOperationCompleted Is Nothing) Then
                Me.DealerReturnSelectOperationCompleted = AddressOf Me.OnDealerReturnSelectOperationCompleted
            End If
            ' The asynchronous request uses the same operation name and argument order as the
            ' blocking call.
            Me.InvokeAsync("DealerReturnSelect", New Object() {strDealerCode, DealerReturnID, DealerID}, Me.DealerReturnSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relays the asynchronous dealer return lookup to DealerReturnSelectCompleted.
        ''' </summary>
        Private Sub OnDealerReturnSelectOperationCompleted(ByVal arg As Object)
            ' No attached handler means the lookup result is dropped.
            If (Not (Me.DealerReturnSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnSelectCompleted(Me, New DealerReturnSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceivedItemList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnReceivedItemList(ByVal strDealerCode As String, ByVal DealerReturnID As Integer) As System.Data.DataSet
            ' This takes only the dealer code and the return id and returns the reply's DataSet.
            Dim results() As Object = Me.Invoke("DealerReturnReceivedItemList", New Object() {strDealerCode, DealerReturnID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceivedItemListAsync(ByVal strDealerCode As String, ByVal DealerReturnID As Integer)
            ' A Nothing user state is passed on.
            Me.DealerReturnReceivedItemListAsync(strDealerCode, DealerReturnID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceivedItemListAsync(ByVal strDealerCode As String, ByVal DealerReturnID As Integer, ByVal userState As Object)
            ' The callback is wired once per proxy instance.
            If (Me.DealerReturnReceivedItemListOperationCompleted Is Nothing) Then
                Me.DealerReturnReceivedItemListOperationCompleted = AddressOf Me.OnDealerReturnReceivedItemListOperationCompleted
            End If
            ' The argument order must match the blocking DealerReturnReceivedItemList.
            Me.InvokeAsync("DealerReturnReceivedItemList", New Object() {strDealerCode, DealerReturnID}, Me.DealerReturnReceivedItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises the received-item list event when the response arrives.
        ''' </summary>
        Private Sub OnDealerReturnReceivedItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnReceivedItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The framework's results and status are forwarded unchanged.
                RaiseEvent DealerReturnReceivedItemListCompleted(Me, New DealerReturnReceivedItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnListForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnListForManagerByte(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The attribute on the return type declares the reply element as base64Binary, so the
            ' service's base64 text is decoded into a byte array. The arguments are identical to
            ' DealerReturnListForManager; only the reply format differs.
            Dim results() As Object = Me.Invoke("DealerReturnListForManagerByte", New Object() {sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode})
            ' Element 0 is cast to Byte(). An empty reply element yields Nothing, not a
            ' zero-length array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnListForManagerByteAsync(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String)
            ' This forwards the eight filter values with a Nothing user state.
            Me.DealerReturnListForManagerByteAsync(sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnListForManagerByteAsync(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created lazily and kept for later byte-list requests.
            If (Me.DealerReturnListForManagerByteOperationCompleted Is Nothing) Then
                Me.DealerReturnListForManagerByteOperationCompleted = AddressOf Me.OnDealerReturnListForManagerByteOperationCompleted
            End If
            ' The same eight values in the same order as the blocking call.
            Me.InvokeAsync("DealerReturnListForManagerByte", New Object() {sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode}, Me.DealerReturnListForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises the byte-list completion event; handlers receive the decoded bytes among the
        ''' results.
        ''' </summary>
        Private Sub OnDealerReturnListForManagerByteOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the byte array is discarded.
            If (Not (Me.DealerReturnListForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnListForManagerByteCompleted(Me, New DealerReturnListForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnListForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnListForManager(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This sends the same filter set as DealerReturnListForManagerByte but receives a
            ' DataSet instead of raw bytes.
            Dim results() As Object = Me.Invoke("DealerReturnListForManager", New Object() {sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode})
            ' Element 0 is the DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnListForManagerAsync(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String)
            ' A Nothing user state is supplied.
            Me.DealerReturnListForManagerAsync(sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnListForManagerAsync(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The manager-list callback is wired only on the first asynchronous call.
            If (Me.DealerReturnListForManagerOperationCompleted Is Nothing) Then
                Me.DealerReturnListForManagerOperationCompleted = AddressOf Me.OnDealerReturnListForManagerOperationCompleted
            End If
            ' The argument array order follows the blocking function's parameter list.
            Me.InvokeAsync("DealerReturnListForManager", New Object() {sDealer, sRANumber, sProduct, sTrackableNumber, FromDate, ToDate, iProductCategoryID, strDealerCode}, Me.DealerReturnListForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This relays completion to DealerReturnListForManagerCompleted.
        ''' </summary>
        Private Sub OnDealerReturnListForManagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnListForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are wrapped without inspection.
                RaiseEvent DealerReturnListForManagerCompleted(Me, New DealerReturnListForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnComplete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnComplete(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByRef sError As String, ByVal strDealerCode As String) As Boolean
            ' sError is ByRef, so its current value is also sent as an input element. The reply
            ' array then carries it back after the return value.
            Dim results() As Object = Me.Invoke("DealerReturnComplete", New Object() {DealerReturnIDs, DealerReturnStatusID, EmployeeID, sError, strDealerCode})
            ' Element 1 of the reply holds the outgoing sError value. It is written back to the
            ' caller's variable before the Boolean is returned, so the message is available even
            ' when the result is False.
            sError = CType(results(1),String)
            ' Element 0 is the Boolean outcome. If the reply omits it, the cast from Nothing gives
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnCompleteAsync(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal sError As String, ByVal strDealerCode As String)
            ' Here sError is taken ByVal, so the caller's variable is never updated. The returned
            ' error text is available only in the completed event's results.
            Me.DealerReturnCompleteAsync(DealerReturnIDs, DealerReturnStatusID, EmployeeID, sError, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnCompleteAsync(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal sError As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion callback is created once and then reused.
            If (Me.DealerReturnCompleteOperationCompleted Is Nothing) Then
                Me.DealerReturnCompleteOperationCompleted = AddressOf Me.OnDealerReturnCompleteOperationCompleted
            End If
            ' sError is sent as input just as in the blocking call; its returned value comes back
            ' inside the results array.
            Me.InvokeAsync("DealerReturnComplete", New Object() {DealerReturnIDs, DealerReturnStatusID, EmployeeID, sError, strDealerCode}, Me.DealerReturnCompleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises DealerReturnCompleteCompleted. Handlers receive both the Boolean and the
        ''' returned error string among the forwarded results.
        ''' </summary>
        Private Sub OnDealerReturnCompleteOperationCompleted(ByVal arg As Object)
            ' No subscriber means neither the outcome nor the error text reaches the caller.
            If (Not (Me.DealerReturnCompleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnCompleteCompleted(Me, New DealerReturnCompleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnUpdateStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnUpdateStatus(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal Note As String, ByVal LoginSiteID As Integer, ByVal LoginWorkstationID As Integer, ByVal strDealerCode As String) As Boolean
            ' Unlike DealerReturnComplete, this has no ByRef error parameter, so the reply carries
            ' only the Boolean. The note, login site and workstation travel with the status
            ' change.
            Dim results() As Object = Me.Invoke("DealerReturnUpdateStatus", New Object() {DealerReturnIDs, DealerReturnStatusID, EmployeeID, Note, LoginSiteID, LoginWorkstationID, strDealerCode})
            ' A missing Boolean element is cast to False, which cannot be told apart from a
            ' reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnUpdateStatusAsync(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal Note As String, ByVal LoginSiteID As Integer, ByVal LoginWorkstationID As Integer, ByVal strDealerCode As String)
            ' This forwards all seven values with Nothing as user state.
            Me.DealerReturnUpdateStatusAsync(DealerReturnIDs, DealerReturnStatusID, EmployeeID, Note, LoginSiteID, LoginWorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnUpdateStatusAsync(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal Note As String, ByVal LoginSiteID As Integer, ByVal LoginWorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The status-update callback is wired on first use and kept for the proxy's lifetime.
            If (Me.DealerReturnUpdateStatusOperationCompleted Is Nothing) Then
                Me.DealerReturnUpdateStatusOperationCompleted = AddressOf Me.OnDealerReturnUpdateStatusOperationCompleted
            End If
            ' The seven values are sent in the same order as the blocking
            ' DealerReturnUpdateStatus.
            Me.InvokeAsync("DealerReturnUpdateStatus", New Object() {DealerReturnIDs, DealerReturnStatusID, EmployeeID, Note, LoginSiteID, LoginWorkstationID, strDealerCode}, Me.DealerReturnUpdateStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises DealerReturnUpdateStatusCompleted when the asynchronous status change
        ''' finishes.
        ''' </summary>
        Private Sub OnDealerReturnUpdateStatusOperationCompleted(ByVal arg As Object)
            ' Without handlers, both success and failure of the update go unreported.
            If (Not (Me.DealerReturnUpdateStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast of the results to Boolean is left to the handler.
                RaiseEvent DealerReturnUpdateStatusCompleted(Me, New DealerReturnUpdateStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
