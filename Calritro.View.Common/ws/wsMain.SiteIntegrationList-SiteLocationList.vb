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
        ''' Returns once the request is queued. The DataSet, or a network or service failure, comes
        ''' back only through OnSiteListOperationCompleted and the SiteListCompleted event, and is
        ''' not returned or thrown by this call.
        ''' </summary>
        Public Overloads Sub SiteListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call on this proxy
            ' instance and reused for every later one.
            If (Me.SiteListOperationCompleted Is Nothing) Then
                Me.SiteListOperationCompleted = AddressOf Me.OnSiteListOperationCompleted
            End If
            ' The object array is matched by position to the parameters of the synchronous
            ' SiteList, so its order must follow that signature. userState is handed back
            ' unchanged in the completed event, and it is the value CancelAsync takes to cancel
            ' this call.
            Me.InvokeAsync("SiteList", New Object() {iSiteID, strDealerCode}, Me.SiteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The asynchronous machinery calls this once the SiteList request finishes, fails or is
        ''' cancelled. It receives the delegate passed to InvokeAsync in SiteListAsync, so arg is
        ''' the InvokeCompletedEventArgs built for that call.
        ''' </summary>
        Private Sub OnSiteListOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed to SiteListCompleted, the outcome of the call, including
            ' any error, is dropped without notice.
            If (Not (Me.SiteListCompletedEvent) Is Nothing) Then
                ' CType raises InvalidCastException if arg is some other type. Only the delegate
                ' registered in SiteListAsync routes values here, and that delegate always hands
                ' over InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and the caller's userState are passed through
                ' unchanged. The event is raised through the synchronization context captured when
                ' the call began, so in Windows Forms a call started on the UI thread completes on
                ' the UI thread.
                RaiseEvent SiteListCompleted(Me, New SiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With literal use and wrapped parameter style, each argument is written as a child
        ''' element named after its parameter, inside a SiteIntegrationList element. Renaming
        ''' iSiteID or strDealerCode changes the request the service receives. The action URI and
        ''' both namespaces must match the service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteIntegrationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteIntegrationList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply has been read. A SOAP fault from
            ' the service is thrown here as a SoapException and a transport failure as a
            ' WebException. Nothing in this method catches or retries either one.
            Dim results() As Object = Me.Invoke("SiteIntegrationList", New Object() {iSiteID, strDealerCode})
            ' The first element of the results array holds the return value. If the response
            ' carries no result element, the cast yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means this call cannot be told apart from other calls
        ''' started the same way, either in the completed event or by CancelAsync.
        ''' </summary>
        Public Overloads Sub SiteIntegrationListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload, so both forms share one completion delegate
            ' and report through the same SiteIntegrationListCompleted event.
            Me.SiteIntegrationListAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as SiteListAsync, but with its own delegate field and event.
        ''' Because of that, handlers attached to another operation's completed event never receive
        ''' this operation's replies.
        ''' </summary>
        Public Overloads Sub SiteIntegrationListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteIntegrationListOperationCompleted Is Nothing) Then
                Me.SiteIntegrationListOperationCompleted = AddressOf Me.OnSiteIntegrationListOperationCompleted
            End If
            ' Each value is written under the name of the matching parameter of
            ' SiteIntegrationList, so this array produces an iSiteID element followed by a
            ' strDealerCode element. A strDealerCode of Nothing is left out of the request rather
            ' than sent empty.
            Me.InvokeAsync("SiteIntegrationList", New Object() {iSiteID, strDealerCode}, Me.SiteIntegrationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteIntegrationListOperationCompleted(ByVal arg As Object)
            ' Testing the hidden event field first means the event-args object is built only when
            ' a handler is attached.
            If (Not (Me.SiteIntegrationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The proxy itself is passed as sender, so one handler can serve several proxy
                ' instances. The Results array is handed to SiteIntegrationListCompletedEventArgs
                ' whole and is not unpacked here.
                RaiseEvent SiteIntegrationListCompleted(Me, New SiteIntegrationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is spelled the same way in the SOAP action, the Invoke string and the
        ''' method name. Changing it in any one place breaks either the match with the service
        ''' description or the proxy's lookup of this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteDefultList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteDefultList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Here the id is written as an element named SiteID, not the iSiteID that most other
            ' calls in this class use. That element name must be the one the service expects for
            ' this operation.
            Dim results() As Object = Me.Invoke("SiteDefultList", New Object() {SiteID, strDealerCode})
            ' If the reply holds something other than a DataSet, this cast raises
            ' InvalidCastException. A missing result gives Nothing instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteDefultListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.SiteDefultListAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own SiteDefultListOperationCompleted field, so handlers on
        ''' SiteDefultListCompleted receive only this operation's replies.
        ''' </summary>
        Public Overloads Sub SiteDefultListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteDefultListOperationCompleted Is Nothing) Then
                Me.SiteDefultListOperationCompleted = AddressOf Me.OnSiteDefultListOperationCompleted
            End If
            Me.InvokeAsync("SiteDefultList", New Object() {SiteID, strDealerCode}, Me.SiteDefultListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteDefultListOperationCompleted(ByVal arg As Object)
            ' When a call fails, invokeArgs.Error holds the exception that the synchronous
            ' SiteDefultList would have thrown. In that case the contents of Results should not be
            ' relied on.
            If (Not (Me.SiteDefultListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteDefultListCompleted(Me, New SiteDefultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload declares no MessageName, so it keeps the default name SiteChannelList. The
        ''' four-argument overload avoids a clash by declaring SiteChannelList1, which keeps the two
        ''' overloads from resolving to one name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteChannelList(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Values are sent in declaration order: iSiteID, then iChannelID, then strDealerCode.
            ' If the two integers were swapped, the code would still compile and be sent without
            ' error, but each value would arrive under the other's element name.
            Dim results() As Object = Me.Invoke("SiteChannelList", New Object() {iSiteID, iChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteChannelListAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String)
            Me.SiteChannelListAsync(iSiteID, iChannelID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SiteChannelListAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteChannelListOperationCompleted Is Nothing) Then
                Me.SiteChannelListOperationCompleted = AddressOf Me.OnSiteChannelListOperationCompleted
            End If
            ' Nothing as userState is accepted here as it is everywhere in this class. Several
            ' SiteChannelList calls can then be pending at once, each one raising
            ' SiteChannelListCompleted separately when it finishes.
            Me.InvokeAsync("SiteChannelList", New Object() {iSiteID, iChannelID, strDealerCode}, Me.SiteChannelListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteChannelListOperationCompleted(ByVal arg As Object)
            ' When CancelAsync was called with this call's userState, Cancelled is True. Handlers
            ' should check it, together with Error, before reading the result.
            If (Not (Me.SiteChannelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteChannelListCompleted(Me, New SiteChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' On the wire this overload is AllSiteChannelList. The SOAP action, the request element
        ''' and the response element all use that name, so the service treats it as a separate
        ''' operation from the three-argument SiteChannelList. The return value is read from the
        ''' AllSiteChannelListResult element named on the return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AllSiteChannelList", RequestElementName:="AllSiteChannelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="AllSiteChannelListResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SiteChannelList1")>  _
        Public Function SiteChannelList(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer) As <System.Xml.Serialization.XmlElementAttribute("AllSiteChannelListResult")> System.Data.DataSet
            ' Invoke is given the MessageName from the attribute above, not the member name,
            ' because both SiteChannelList overloads share one name. This string, the one in
            ' SiteChannelList1Async and the MessageName must stay identical, or this overload
            ' cannot be found.
            Dim results() As Object = Me.Invoke("SiteChannelList1", New Object() {iSiteID, iChannelID, strDealerCode, iAllChannel})
            ' The value is read from the AllSiteChannelListResult element named on the return
            ' type. If the reply used a different result element name, that element would not be
            ' matched, and results(0) would be Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async name carries the 1 from MessageName. That keeps it distinct from
        ''' SiteChannelListAsync, even though the two synchronous methods share one name.
        ''' </summary>
        Public Overloads Sub SiteChannelList1Async(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer)
            Me.SiteChannelList1Async(iSiteID, iChannelID, strDealerCode, iAllChannel, Nothing)
        End Sub
        
        ''' <summary>
        ''' This call has its own completion delegate and its own SiteChannelList1Completed event.
        ''' Results of the four-argument call therefore never reach SiteChannelListCompleted
        ''' handlers.
        ''' </summary>
        Public Overloads Sub SiteChannelList1Async(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer, ByVal userState As Object)
            If (Me.SiteChannelList1OperationCompleted Is Nothing) Then
                Me.SiteChannelList1OperationCompleted = AddressOf Me.OnSiteChannelList1OperationCompleted
            End If
            Me.InvokeAsync("SiteChannelList1", New Object() {iSiteID, iChannelID, strDealerCode, iAllChannel}, Me.SiteChannelList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteChannelList1OperationCompleted(ByVal arg As Object)
            ' The reply is wrapped in SiteChannelList1CompletedEventArgs, a type separate from
            ' SiteChannelListCompletedEventArgs. Handlers for the two overloads therefore take
            ' different argument types.
            If (Not (Me.SiteChannelList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteChannelList1Completed(Me, New SiteChannelList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This save is sent as an ordinary SOAP request, just like the read calls, and the proxy
        ''' never retries it. If a WebException occurs after the request went out, it is unknown
        ''' whether the service stored the changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteChannelSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is written with its schema and row states. Whether each row is added,
            ' modified or deleted travels with it, so a DataSet whose changes were already
            ' accepted arrives with no pending changes. A new DataSet comes back, and the one
            ' passed in is not updated by this call.
            Dim results() As Object = Me.Invoke("SiteChannelSave", New Object() {dsChanges, strDealerCode})
            ' The DataSet returned is whatever the service sends back. If the caller wants it
            ' merged into its own data, the caller must do that.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteChannelSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SiteChannelSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' All pending saves report through the one SiteChannelSaveCompleted event. To match a
        ''' reply to the save that produced it, pass a distinct userState, for example the dsChanges
        ''' instance itself.
        ''' </summary>
        Public Overloads Sub SiteChannelSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteChannelSaveOperationCompleted Is Nothing) Then
                Me.SiteChannelSaveOperationCompleted = AddressOf Me.OnSiteChannelSaveOperationCompleted
            End If
            ' The DataSet is serialized when the request is written, not when this method is
            ' called. Changing it before the completed event is raised may change what is sent.
            Me.InvokeAsync("SiteChannelSave", New Object() {dsChanges, strDealerCode}, Me.SiteChannelSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteChannelSaveOperationCompleted(ByVal arg As Object)
            ' A set Error means the save did not complete normally, so the changes in dsChanges
            ' cannot be assumed to be stored.
            If (Not (Me.SiteChannelSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteChannelSaveCompleted(Me, New SiteChannelSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most calls in this class, this one returns a single Boolean rather than a
        ''' DataSet. Under the wrapped style that value is read from a CheckSiteNameResult element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckSiteName", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckSiteName(ByVal iSiteID As Integer, ByVal strSiteCode As String, ByVal strSiteName As String, ByVal strDealerCode As String) As Boolean
            ' Values are sent in declaration order. strSiteCode and strSiteName are both strings,
            ' so swapping them would compile and would send each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("CheckSiteName", New Object() {iSiteID, strSiteCode, strSiteName, strDealerCode})
            ' If results(0) were Nothing, CType would give False rather than raise an error, so an
            ' empty reply could not be told apart from a False one.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckSiteNameAsync(ByVal iSiteID As Integer, ByVal strSiteCode As String, ByVal strSiteName As String, ByVal strDealerCode As String)
            Me.CheckSiteNameAsync(iSiteID, strSiteCode, strSiteName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' All four arguments are always sent, including iSiteID. Their order must match the
        ''' synchronous CheckSiteName.
        ''' </summary>
        Public Overloads Sub CheckSiteNameAsync(ByVal iSiteID As Integer, ByVal strSiteCode As String, ByVal strSiteName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CheckSiteNameOperationCompleted Is Nothing) Then
                Me.CheckSiteNameOperationCompleted = AddressOf Me.OnCheckSiteNameOperationCompleted
            End If
            Me.InvokeAsync("CheckSiteName", New Object() {iSiteID, strSiteCode, strSiteName, strDealerCode}, Me.CheckSiteNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckSiteNameOperationCompleted(ByVal arg As Object)
            ' Unlike the synchronous call, no conversion to Boolean happens here. Results is
            ' passed on exactly as it was received.
            If (Not (Me.CheckSiteNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckSiteNameCompleted(Me, New CheckSiteNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteData(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The request has the same two-value shape as SiteIntegrationList and
            ' SiteLocationList. Only the operation name, and so the SOAP action, tells the service
            ' which operation to run.
            Dim results() As Object = Me.Invoke("SiteData", New Object() {iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteDataAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.SiteDataAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SiteDataAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteDataOperationCompleted Is Nothing) Then
                Me.SiteDataOperationCompleted = AddressOf Me.OnSiteDataOperationCompleted
            End If
            ' One proxy may have several SiteDataAsync calls pending at once. Each reply raises
            ' SiteDataCompleted separately, in the order the replies finish, which need not be the
            ' order the calls were made.
            Me.InvokeAsync("SiteData", New Object() {iSiteID, strDealerCode}, Me.SiteDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteDataCompleted(Me, New SiteDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like SiteChannelSave, this call is not retried. If it fails after the request was sent,
        ''' it is unknown whether the service stored dsSite.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteSave(ByVal dsSite As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' As with SiteChannelSave, the row states of dsSite are sent with the data. The result
            ' is a separate DataSet, not dsSite refreshed in place.
            Dim results() As Object = Me.Invoke("SiteSave", New Object() {dsSite, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteSaveAsync(ByVal dsSite As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SiteSaveAsync(dsSite, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported only through SiteSaveCompleted. A userState that identifies the
        ''' DataSet lets a handler tell several pending saves apart.
        ''' </summary>
        Public Overloads Sub SiteSaveAsync(ByVal dsSite As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteSaveOperationCompleted Is Nothing) Then
                Me.SiteSaveOperationCompleted = AddressOf Me.OnSiteSaveOperationCompleted
            End If
            ' As with SiteChannelSaveAsync, dsSite is serialized after this method returns, so it
            ' should be left unchanged until SiteSaveCompleted is raised.
            Me.InvokeAsync("SiteSave", New Object() {dsSite, strDealerCode}, Me.SiteSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteSaveOperationCompleted(ByVal arg As Object)
            ' As with the other callbacks, the outcome is dropped when no handler is attached to
            ' SiteSaveCompleted.
            If (Not (Me.SiteSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteSaveCompleted(Me, New SiteSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request carries three elements in the order dsSite, iSiteID, strDealerCode. Any
        ''' change to that order or to those names must also be made on the service side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteDetailSave(ByVal dsSite As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The site id is sent as its own element alongside the DataSet, not taken from the
            ' DataSet's rows.
            Dim results() As Object = Me.Invoke("SiteDetailSave", New Object() {dsSite, iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteDetailSaveAsync(ByVal dsSite As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.SiteDetailSaveAsync(dsSite, iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' dsSite is passed by reference into the argument array and is not serialized until the
        ''' request is written. It should therefore stay unchanged until SiteDetailSaveCompleted is
        ''' raised.
        ''' </summary>
        Public Overloads Sub SiteDetailSaveAsync(ByVal dsSite As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteDetailSaveOperationCompleted Is Nothing) Then
                Me.SiteDetailSaveOperationCompleted = AddressOf Me.OnSiteDetailSaveOperationCompleted
            End If
            Me.InvokeAsync("SiteDetailSave", New Object() {dsSite, iSiteID, strDealerCode}, Me.SiteDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteDetailSaveOperationCompleted(ByVal arg As Object)
            ' Cancelled and Error are both passed on here, and handlers should check them before
            ' using the returned DataSet.
            If (Not (Me.SiteDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteDetailSaveCompleted(Me, New SiteDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LocationDeleteValidate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDeleteValidate(ByVal iLocationID As Integer, ByVal strDealerCode As String) As Boolean
            ' This call blocks like the other synchronous calls. It takes a location id, where
            ' most calls in this class take a site id.
            Dim results() As Object = Me.Invoke("LocationDeleteValidate", New Object() {iLocationID, strDealerCode})
            ' As in CheckSiteName, a Nothing result would convert to False without an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LocationDeleteValidateAsync(ByVal iLocationID As Integer, ByVal strDealerCode As String)
            Me.LocationDeleteValidateAsync(iLocationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LocationDeleteValidateAsync(ByVal iLocationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LocationDeleteValidateOperationCompleted Is Nothing) Then
                Me.LocationDeleteValidateOperationCompleted = AddressOf Me.OnLocationDeleteValidateOperationCompleted
            End If
            ' The two values are sent in declaration order, first iLocationID and then
            ' strDealerCode.
            Me.InvokeAsync("LocationDeleteValidate", New Object() {iLocationID, strDealerCode}, Me.LocationDeleteValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnLocationDeleteValidateOperationCompleted(ByVal arg As Object)
            ' A cancelled or failed check still raises LocationDeleteValidateCompleted. Handlers
            ' must look at Cancelled and Error before treating the outcome as the service's
            ' answer.
            If (Not (Me.LocationDeleteValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LocationDeleteValidateCompleted(Me, New LocationDeleteValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteType(ByVal strDealerCode As String) As System.Data.DataSet
            ' This is the only call here that takes no id, only the dealer code.
            Dim results() As Object = Me.Invoke("SiteType", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteTypeAsync(ByVal strDealerCode As String)
            Me.SiteTypeAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SiteTypeAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteTypeOperationCompleted Is Nothing) Then
                Me.SiteTypeOperationCompleted = AddressOf Me.OnSiteTypeOperationCompleted
            End If
            ' The argument array has a single element. Under the wrapped style the request is
            ' still a SiteType element, holding one strDealerCode child.
            Me.InvokeAsync("SiteType", New Object() {strDealerCode}, Me.SiteTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteTypeOperationCompleted(ByVal arg As Object)
            ' As with every callback here, the event-args object is built only when
            ' SiteTypeCompleted has a handler.
            If (Not (Me.SiteTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteTypeCompleted(Me, New SiteTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call takes six arguments. ActiveOnly is written as an XML boolean, true or false,
        ''' and the integers are written as decimal text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteSearch(ByVal iCountryID As Integer, ByVal iRegionID As Integer, ByVal sSiteName As String, ByVal iSearchOpt As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order matters most here. iCountryID, iRegionID and iSearchOpt are all Integers, so
            ' any mix-up among them compiles and is sent silently under the wrong element names.
            Dim results() As Object = Me.Invoke("SiteSearch", New Object() {iCountryID, iRegionID, sSiteName, iSearchOpt, ActiveOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteSearchAsync(ByVal iCountryID As Integer, ByVal iRegionID As Integer, ByVal sSiteName As String, ByVal iSearchOpt As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String)
            Me.SiteSearchAsync(iCountryID, iRegionID, sSiteName, iSearchOpt, ActiveOnly, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Searches started one after another with Nothing as userState all report through
        ''' SiteSearchCompleted, with no way to tell which search a reply answers. Pass the criteria
        ''' or some other token as userState to match replies to searches.
        ''' </summary>
        Public Overloads Sub SiteSearchAsync(ByVal iCountryID As Integer, ByVal iRegionID As Integer, ByVal sSiteName As String, ByVal iSearchOpt As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteSearchOperationCompleted Is Nothing) Then
                Me.SiteSearchOperationCompleted = AddressOf Me.OnSiteSearchOperationCompleted
            End If
            Me.InvokeAsync("SiteSearch", New Object() {iCountryID, iRegionID, sSiteName, iSearchOpt, ActiveOnly, strDealerCode}, Me.SiteSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteSearchOperationCompleted(ByVal arg As Object)
            ' Replies from earlier, slower searches can arrive after later ones, so a handler that
            ' shows results should check userState first.
            If (Not (Me.SiteSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteSearchCompleted(Me, New SiteSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like SiteDefultList, this operation names its id element SiteID rather than iSiteID. The
        ''' service must expect that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLocationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLocationList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SiteLocationList", New Object() {SiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteLocationListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.SiteLocationListAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This method uses the same lazy delegate, InvokeAsync and callback pattern as every other
        ''' operation in this class. Its results reach only SiteLocationListCompleted handlers.
        ''' </summary>
        Public Overloads Sub SiteLocationListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteLocationListOperationCompleted Is Nothing) Then
                Me.SiteLocationListOperationCompleted = AddressOf Me.OnSiteLocationListOperationCompleted
            End If
            Me.InvokeAsync("SiteLocationList", New Object() {SiteID, strDealerCode}, Me.SiteLocationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteLocationListOperationCompleted(ByVal arg As Object)
            ' The outcome of the call is lost if no handler is attached to
            ' SiteLocationListCompleted when the request finishes, even if one is attached later.
            If (Not (Me.SiteLocationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteLocationListCompleted(Me, New SiteLocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
