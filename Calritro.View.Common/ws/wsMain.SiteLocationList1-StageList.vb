' Client-side SOAP proxy calls for site locations, site and channel targets, working days,
' dashboard figures, employee performance and stages. Each operation is offered as a blocking call
' and as an event-based asynchronous call. A blocking call packs its arguments into an object
' array, passes it to the inherited Invoke, and casts the first returned element to the declared
' result type. An asynchronous call lazily stores one completion delegate per operation in a field
' and passes it, with the arguments and a userState, to InvokeAsync. That delegate later wraps the
' InvokeCompletedEventArgs in an operation-specific args object and raises the matching Completed
' event. The endpoint, credentials and timeout come from inherited protocol state shared by every
' call on the instance.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLocationListByOption", RequestElementName:="SiteLocationListByOption", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SiteLocationListByOptionResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="SiteLocationList1")>  _
        Public Function SiteLocationList(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("SiteLocationListByOptionResult")> System.Data.DataSet
            ' The name passed to Invoke is the message name SiteLocationList1 set by
            ' WebMethodAttribute, not the function name, so the proxy finds this overload. The
            ' SOAP action and wrapper element names still say SiteLocationListByOption, and that
            ' is what the server sees. The array order must match this function's parameter order
            ' because Invoke serializes the values by position.
            Dim results() As Object = Me.Invoke("SiteLocationList1", New Object() {SiteID, bActiveOnly, bDefaultOnly, bDefaultReturnOnly, bSaleOnly, strDealerCode})
            ' results(0) holds the deserialized SiteLocationListByOptionResult element, and a nil
            ' result element arrives as Nothing rather than an empty DataSet. A SOAP fault never
            ' reaches this line, because Invoke throws a SoapException first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteLocationList1Async(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, so several completions started this way cannot be
            ' told apart by their state object.
            Me.SiteLocationList1Async(SiteID, bActiveOnly, bDefaultOnly, bDefaultReturnOnly, bSaleOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteLocationList1Async(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then
            ' reused by every later call to this operation on the same instance. Concurrent calls
            ' therefore share one handler and are distinguished only by the userState each one
            ' passed.
            If (Me.SiteLocationList1OperationCompleted Is Nothing) Then
                Me.SiteLocationList1OperationCompleted = AddressOf Me.OnSiteLocationList1OperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The stored
            ' delegate is posted back through the synchronization context captured when the call
            ' began, so a call started on a UI thread gets its Completed event on that thread.
            Me.InvokeAsync("SiteLocationList1", New Object() {SiteID, bActiveOnly, bDefaultOnly, bDefaultReturnOnly, bSaleOnly, strDealerCode}, Me.SiteLocationList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request ends with a result, an error or a cancellation. arg
        ''' is the InvokeCompletedEventArgs that InvokeAsync posts back, which is why the cast below
        ''' does not test its type.
        ''' </summary>
        Private Sub OnSiteLocationList1OperationCompleted(ByVal arg As Object)
            ' SiteLocationList1CompletedEvent is the hidden delegate field behind the
            ' SiteLocationList1Completed event. When nobody has subscribed it is Nothing, and the
            ' outcome, including any server error, is dropped without notice.
            If (Not (Me.SiteLocationList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args object, so subscribers get one typed object per operation instead of the
                ' raw base args.
                RaiseEvent SiteLocationList1Completed(Me, New SiteLocationList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLocationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLocationSave(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet serializes with its schema and row states, so dsChanges can carry added,
            ' modified and deleted rows in one request. The reply is a new object deserialized
            ' from the response, not dsChanges itself.
            Dim results() As Object = Me.Invoke("SiteLocationSave", New Object() {dsChanges, SiteID, strDealerCode})
            ' Callers must use this return value to see what the server sent back; a nil reply
            ' comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteLocationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, like the other short asynchronous overloads in
            ' this class.
            Me.SiteLocationSaveAsync(dsChanges, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteLocationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy, once-per-instance delegate setup as SiteLocationList1, kept in this
            ' operation's own field.
            If (Me.SiteLocationSaveOperationCompleted Is Nothing) Then
                Me.SiteLocationSaveOperationCompleted = AddressOf Me.OnSiteLocationSaveOperationCompleted
            End If
            ' SiteID and strDealerCode travel in the same request as the changes. The server's
            ' DataSet reply arrives only through the SiteLocationSaveCompleted event.
            Me.InvokeAsync("SiteLocationSave", New Object() {dsChanges, SiteID, strDealerCode}, Me.SiteLocationSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteLocationSaveOperationCompleted(ByVal arg As Object)
            ' With no subscriber to SiteLocationSaveCompleted, the outcome of the save, including
            ' a failure, is not reported anywhere.
            If (Not (Me.SiteLocationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteLocationSaveCompleted(Me, New SiteLocationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteVatRegistrationNumber", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteVatRegistrationNumber(ByVal iSiteID As Integer, ByVal strDealerCode As String) As String
            ' Unlike most operations here, this one returns a plain String rather than a DataSet.
            ' iSiteID and strDealerCode fill the request elements in that order.
            Dim results() As Object = Me.Invoke("SiteVatRegistrationNumber", New Object() {iSiteID, strDealerCode})
            ' A nil result element arrives as Nothing rather than as a string value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteVatRegistrationNumberAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means a handler cannot use the state object to link
            ' this completion to its caller.
            Me.SiteVatRegistrationNumberAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteVatRegistrationNumberAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Only the first asynchronous call creates the delegate; later calls reuse the one
            ' already stored.
            If (Me.SiteVatRegistrationNumberOperationCompleted Is Nothing) Then
                Me.SiteVatRegistrationNumberOperationCompleted = AddressOf Me.OnSiteVatRegistrationNumberOperationCompleted
            End If
            ' The String result is not returned here; subscribers read it from the args raised by
            ' the handler below.
            Me.InvokeAsync("SiteVatRegistrationNumber", New Object() {iSiteID, strDealerCode}, Me.SiteVatRegistrationNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteVatRegistrationNumberOperationCompleted(ByVal arg As Object)
            ' The handler checks for subscribers first, so constructing the args object is skipped
            ' when nobody listens.
            If (Not (Me.SiteVatRegistrationNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteVatRegistrationNumberCompleted(Me, New SiteVatRegistrationNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelTargetList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteChannelTargetList(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Site, channel, year and dealer code go into the request in that order. The year is
            ' sent as a plain integer with no range check here, so iYear = 0 reaches the server
            ' unchanged.
            Dim results() As Object = Me.Invoke("SiteChannelTargetList", New Object() {iSiteID, iChannelID, iYear, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteChannelTargetListAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState to the overload that takes a state object.
            Me.SiteChannelTargetListAsync(iSiteID, iChannelID, iYear, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteChannelTargetListAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so setting this one up does not affect
            ' SiteTargetList or any other operation.
            If (Me.SiteChannelTargetListOperationCompleted Is Nothing) Then
                Me.SiteChannelTargetListOperationCompleted = AddressOf Me.OnSiteChannelTargetListOperationCompleted
            End If
            ' The four arguments are captured into a new array at call time, so later changes to
            ' the caller's integer variables do not alter this request.
            Me.InvokeAsync("SiteChannelTargetList", New Object() {iSiteID, iChannelID, iYear, strDealerCode}, Me.SiteChannelTargetListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteChannelTargetListOperationCompleted(ByVal arg As Object)
            ' A missing subscriber silently discards the completion, including any error from the
            ' server.
            If (Not (Me.SiteChannelTargetListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteChannelTargetListCompleted(Me, New SiteChannelTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelTargetListWithSiteNames", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteChannelTargetListWithSiteNames(ByVal iYear As Integer, ByVal iSiteChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter order differs from SiteChannelTargetList: the year comes first and the
            ' channel argument is named iSiteChannelID. A caller switching between the two must
            ' not reuse the same argument order, because mismatched integers still compile.
            Dim results() As Object = Me.Invoke("SiteChannelTargetListWithSiteNames", New Object() {iYear, iSiteChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteChannelTargetListWithSiteNamesAsync(ByVal iYear As Integer, ByVal iSiteChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards with no state object, so completions from this overload carry Nothing as
            ' UserState.
            Me.SiteChannelTargetListWithSiteNamesAsync(iYear, iSiteChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteChannelTargetListWithSiteNamesAsync(ByVal iYear As Integer, ByVal iSiteChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The lazy check means the AddressOf delegate is allocated once per instance, not once
            ' per call.
            If (Me.SiteChannelTargetListWithSiteNamesOperationCompleted Is Nothing) Then
                Me.SiteChannelTargetListWithSiteNamesOperationCompleted = AddressOf Me.OnSiteChannelTargetListWithSiteNamesOperationCompleted
            End If
            ' The year, channel and dealer code are sent positionally in the same order as the
            ' blocking version above.
            Me.InvokeAsync("SiteChannelTargetListWithSiteNames", New Object() {iYear, iSiteChannelID, strDealerCode}, Me.SiteChannelTargetListWithSiteNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteChannelTargetListWithSiteNamesOperationCompleted(ByVal arg As Object)
            ' The event args are built only when at least one handler is attached to
            ' SiteChannelTargetListWithSiteNamesCompleted.
            If (Not (Me.SiteChannelTargetListWithSiteNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteChannelTargetListWithSiteNamesCompleted(Me, New SiteChannelTargetListWithSiteNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteChannelTargetSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteChannelTargetSave(ByVal dsSiteChannelTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the whole dsSiteChannelTarget plus the dealer code. Any values the server
            ' fills in appear only in the returned DataSet, not in the one passed in.
            Dim results() As Object = Me.Invoke("SiteChannelTargetSave", New Object() {dsSiteChannelTarget, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteChannelTargetSaveAsync(ByVal dsSiteChannelTarget As System.Data.DataSet, ByVal strDealerCode As String)
            ' Short overload; userState defaults to Nothing.
            Me.SiteChannelTargetSaveAsync(dsSiteChannelTarget, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteChannelTargetSaveAsync(ByVal dsSiteChannelTarget As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Shares the once-per-instance delegate pattern used by every asynchronous operation
            ' in this class.
            If (Me.SiteChannelTargetSaveOperationCompleted Is Nothing) Then
                Me.SiteChannelTargetSaveOperationCompleted = AddressOf Me.OnSiteChannelTargetSaveOperationCompleted
            End If
            ' The reply DataSet reaches callers only through SiteChannelTargetSaveCompleted.
            Me.InvokeAsync("SiteChannelTargetSave", New Object() {dsSiteChannelTarget, strDealerCode}, Me.SiteChannelTargetSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteChannelTargetSaveOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed save goes unreported.
            If (Not (Me.SiteChannelTargetSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteChannelTargetSaveCompleted(Me, New SiteChannelTargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteTargetList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteTargetList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Site and dealer code are the only inputs; the result is the DataSet deserialized
            ' from the response.
            Dim results() As Object = Me.Invoke("SiteTargetList", New Object() {iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteTargetListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SiteTargetListAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteTargetListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Calling SiteTargetListAsync(12, code) twice before the first call finishes uses this
            ' same stored delegate. Both completions run the same handler and differ only in their
            ' userState.
            If (Me.SiteTargetListOperationCompleted Is Nothing) Then
                Me.SiteTargetListOperationCompleted = AddressOf Me.OnSiteTargetListOperationCompleted
            End If
            ' Returns immediately; the target list arrives later in SiteTargetListCompleted.
            Me.InvokeAsync("SiteTargetList", New Object() {iSiteID, strDealerCode}, Me.SiteTargetListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteTargetListOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when SiteTargetListCompleted has no subscriber.
            If (Not (Me.SiteTargetListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteTargetListCompleted(Me, New SiteTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteTargetSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteTargetSave(ByVal dsSiteTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsSiteTarget goes out whole, and the server's reply comes back as a separate DataSet
            ' object.
            Dim results() As Object = Me.Invoke("SiteTargetSave", New Object() {dsSiteTarget, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteTargetSaveAsync(ByVal dsSiteTarget As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SiteTargetSaveAsync(dsSiteTarget, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteTargetSaveAsync(ByVal dsSiteTarget As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' This delegate field is independent of SiteTargetList's, even though the two
            ' operations work on the same kind of data.
            If (Me.SiteTargetSaveOperationCompleted Is Nothing) Then
                Me.SiteTargetSaveOperationCompleted = AddressOf Me.OnSiteTargetSaveOperationCompleted
            End If
            ' Because the save runs in the background, dsSiteTarget should not be changed until
            ' the completion event arrives if the caller needs a predictable request.
            Me.InvokeAsync("SiteTargetSave", New Object() {dsSiteTarget, strDealerCode}, Me.SiteTargetSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteTargetSaveOperationCompleted(ByVal arg As Object)
            ' No subscriber means the save result and any error are silently lost.
            If (Not (Me.SiteTargetSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteTargetSaveCompleted(Me, New SiteTargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkigDayList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkigDayList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name in the action and in the Invoke call must match the server's name
            ' character for character, so renaming it here alone breaks the call. Only the dealer
            ' code is sent.
            Dim results() As Object = Me.Invoke("WorkigDayList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkigDayListAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.WorkigDayListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkigDayListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy delegate setup; the field stays set for the lifetime of the instance.
            If (Me.WorkigDayListOperationCompleted Is Nothing) Then
                Me.WorkigDayListOperationCompleted = AddressOf Me.OnWorkigDayListOperationCompleted
            End If
            ' The working-day DataSet arrives later through WorkigDayListCompleted.
            Me.InvokeAsync("WorkigDayList", New Object() {strDealerCode}, Me.WorkigDayListOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkigDayListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.WorkigDayListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WorkigDayListCompleted(Me, New WorkigDayListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TargetSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TargetSave(ByVal dsCompanyTargets As System.Data.DataSet, ByVal dsSiteTargets As System.Data.DataSet, ByVal dsEmployeeTargets As System.Data.DataSet, ByVal dsWorkingDays As System.Data.DataSet, ByVal iYear As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends four DataSets and three integers and strings in one request, so company, site,
            ' employee and working-day targets reach the server together. The position of each
            ' DataSet in the array decides which parameter it fills. Swapping dsSiteTargets with
            ' dsEmployeeTargets would still compile but would send each in the other's place.
            Dim results() As Object = Me.Invoke("TargetSave", New Object() {dsCompanyTargets, dsSiteTargets, dsEmployeeTargets, dsWorkingDays, iYear, iChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TargetSaveAsync(ByVal dsCompanyTargets As System.Data.DataSet, ByVal dsSiteTargets As System.Data.DataSet, ByVal dsEmployeeTargets As System.Data.DataSet, ByVal dsWorkingDays As System.Data.DataSet, ByVal iYear As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards all seven values unchanged, plus a Nothing userState.
            Me.TargetSaveAsync(dsCompanyTargets, dsSiteTargets, dsEmployeeTargets, dsWorkingDays, iYear, iChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TargetSaveAsync(ByVal dsCompanyTargets As System.Data.DataSet, ByVal dsSiteTargets As System.Data.DataSet, ByVal dsEmployeeTargets As System.Data.DataSet, ByVal dsWorkingDays As System.Data.DataSet, ByVal iYear As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is stored on the first asynchronous save and reused afterwards.
            If (Me.TargetSaveOperationCompleted Is Nothing) Then
                Me.TargetSaveOperationCompleted = AddressOf Me.OnTargetSaveOperationCompleted
            End If
            ' The array must keep the same seven-value order as the blocking TargetSave, or values
            ' land in the wrong request elements.
            Me.InvokeAsync("TargetSave", New Object() {dsCompanyTargets, dsSiteTargets, dsEmployeeTargets, dsWorkingDays, iYear, iChannelID, strDealerCode}, Me.TargetSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTargetSaveOperationCompleted(ByVal arg As Object)
            ' Without a TargetSaveCompleted subscriber, the outcome of this multi-DataSet save is
            ' not reported.
            If (Not (Me.TargetSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TargetSaveCompleted(Me, New TargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DashBoardList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashBoardList(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Today is a parameter here and hides VB's Today property inside this function. The
            ' date sent is whatever the caller passes; for example, a date a week back reaches the
            ' server as that earlier date, not the current one.
            Dim results() As Object = Me.Invoke("DashBoardList", New Object() {Today, iLogedInEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DashBoardListAsync(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards the date, employee ID and dealer code with a Nothing userState.
            Me.DashBoardListAsync(Today, iLogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DashBoardListAsync(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, once-per-instance delegate setup, as in the other asynchronous operations.
            If (Me.DashBoardListOperationCompleted Is Nothing) Then
                Me.DashBoardListOperationCompleted = AddressOf Me.OnDashBoardListOperationCompleted
            End If
            ' The date is captured into the array when the call starts, so the server sees the
            ' value from the moment of the call.
            Me.InvokeAsync("DashBoardList", New Object() {Today, iLogedInEmployeeID, strDealerCode}, Me.DashBoardListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDashBoardListOperationCompleted(ByVal arg As Object)
            ' The dashboard result is discarded if nobody listens to DashBoardListCompleted.
            If (Not (Me.DashBoardListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DashBoardListCompleted(Me, New DashBoardListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePerformance", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeePerformance(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same date and employee pair as DashBoardList, plus iSiteID third. The Date
            ' is serialized as an XML dateTime, so its time-of-day part is sent as well.
            Dim results() As Object = Me.Invoke("EmployeePerformance", New Object() {Today, iLogedInEmployeeID, iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeePerformanceAsync(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.EmployeePerformanceAsync(Today, iLogedInEmployeeID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeePerformanceAsync(ByVal Today As Date, ByVal iLogedInEmployeeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created only when the field is still Nothing.
            If (Me.EmployeePerformanceOperationCompleted Is Nothing) Then
                Me.EmployeePerformanceOperationCompleted = AddressOf Me.OnEmployeePerformanceOperationCompleted
            End If
            ' Four values are sent in the same order as in the blocking call above.
            Me.InvokeAsync("EmployeePerformance", New Object() {Today, iLogedInEmployeeID, iSiteID, strDealerCode}, Me.EmployeePerformanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeePerformanceOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when EmployeePerformanceCompleted has no subscriber.
            If (Not (Me.EmployeePerformanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeePerformanceCompleted(Me, New EmployeePerformanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StageList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StageList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Single-argument request; the returned DataSet is whatever the server put in the
            ' response for that dealer code, or Nothing for a nil result.
            Dim results() As Object = Me.Invoke("StageList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StageListAsync(ByVal strDealerCode As String)
            ' Forwards to the overload that takes a state object, passing Nothing as userState.
            Me.StageListAsync(strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
