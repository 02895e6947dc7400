' Client-side SOAP proxy calls for a web service that returns trackable-item and trackable-number
' data, mostly as DataSets and in three cases as Boolean existence checks. Each remote operation
' has three parts: a blocking function, a pair of Async subs, and a private completion handler.
' The blocking function sends the request through the base class's Invoke and returns the first
' result element. The longer Async overload lazily caches a callback delegate in a per-operation
' field and calls InvokeAsync, which later runs the handler. The handler wraps the base completion
' arguments in an operation-specific args object and raises the matching Completed event, but only
' when something is subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The SOAP action and namespaces in this attribute must match what the service's WSDL
        ''' expects, because the base class copies them into the request. Wrapped parameter style
        ''' puts all arguments inside one request element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberRows", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableNumberRows(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives or the call fails. A
            ' SOAP fault or transport error surfaces as an exception here instead of a return
            ' value. The Object array is serialized by position against this method's parameter
            ' list, so its order must stay TrackableItemID and then strDealerCode.
            Dim results() As Object = Me.Invoke("TrackableNumberRows", New Object() {TrackableItemID, strDealerCode})
            ' For a wrapped document call with no ByRef parameters, the return value is the only
            ' element of the results array. It is the DataSet deserialized from the response body.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' This overload starts the same call without a user state by forwarding Nothing. It suits
        ''' a caller that has only one pending call of this kind and does not need to tell
        ''' completions apart.
        ''' </summary>
        Public Overloads Sub TrackableNumberRowsAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.TrackableNumberRowsAsync(TrackableItemID, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' A non-Nothing userState is handed back unchanged in the completion args. It should be
        ''' distinct for each pending call, so that CancelAsync and the Completed handler can
        ''' identify which call finished.
        ''' </summary>
        Public Overloads Sub TrackableNumberRowsAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built only on the first async call and then reused. Every
            ' later call of this operation passes the same delegate instance to InvokeAsync
            ' instead of allocating a new one.
            If (Me.TrackableNumberRowsOperationCompleted Is Nothing) Then
                Me.TrackableNumberRowsOperationCompleted = AddressOf Me.OnTrackableNumberRowsOperationCompleted
            End If
            ' InvokeAsync returns at once, so this Sub finishes before any response exists. Server
            ' faults and cancellation do not throw here; they arrive later through the completion
            ' handler in the Error and Cancelled values.
            Me.InvokeAsync("TrackableNumberRows", New Object() {TrackableItemID, strDealerCode}, Me.TrackableNumberRowsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' InvokeAsync calls this handler when the call completes, fails or is cancelled. The arg
        ''' parameter is typed Object only because the callback delegate requires it.
        ''' </summary>
        Private Sub OnTrackableNumberRowsOperationCompleted(ByVal arg As Object)
            ' TrackableNumberRowsCompletedEvent is the hidden backing field Visual Basic generates
            ' for the TrackableNumberRowsCompleted event. When no handler is attached, the result
            ' is dropped without building an args object.
            If (Not (Me.TrackableNumberRowsCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs to this callback, so
                ' the direct CType cast does not need a type check.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args object so
                ' subscribers see them on one object. When Error is set or Cancelled is true, the
                ' results are not a usable DataSet.
                RaiseEvent TrackableNumberRowsCompleted(Me, New TrackableNumberRowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The same call pattern as TrackableNumberRows, with the same two parameters, but sent
        ''' under its own SOAP action. The service therefore runs a different query for the same
        ''' item ID and dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberListForTrackableItemID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableNumberListForTrackableItemID(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array order matches the parameter list: an item ID of 5 and dealer code
            ' "D" produce {5, "D"}. Swapping the two would fail serialization, because the
            ' positional types would no longer match.
            Dim results() As Object = Me.Invoke("TrackableNumberListForTrackableItemID", New Object() {TrackableItemID, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state to the full overload below.
        ''' </summary>
        Public Overloads Sub TrackableNumberListForTrackableItemIDAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.TrackableNumberListForTrackableItemIDAsync(TrackableItemID, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub TrackableNumberListForTrackableItemIDAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' A separate cached delegate field per operation keeps each operation's completions
            ' routed to its own handler. This holds even when several different async operations
            ' run on the same proxy at once.
            If (Me.TrackableNumberListForTrackableItemIDOperationCompleted Is Nothing) Then
                Me.TrackableNumberListForTrackableItemIDOperationCompleted = AddressOf Me.OnTrackableNumberListForTrackableItemIDOperationCompleted
            End If
            ' The operation name string must match this class's method name
            ' TrackableNumberListForTrackableItemID. The base class looks up the SOAP metadata by
            ' that name, not by the callback it is given.
            Me.InvokeAsync("TrackableNumberListForTrackableItemID", New Object() {TrackableItemID, strDealerCode}, Me.TrackableNumberListForTrackableItemIDOperationCompleted, userState)
        End Sub

        Private Sub OnTrackableNumberListForTrackableItemIDOperationCompleted(ByVal arg As Object)
            ' No event args are created unless TrackableNumberListForTrackableItemIDCompleted has
            ' a subscriber.
            If (Not (Me.TrackableNumberListForTrackableItemIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must check Error and Cancelled before reading any result from the
                ' args object.
                RaiseEvent TrackableNumberListForTrackableItemIDCompleted(Me, New TrackableNumberListForTrackableItemIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same item ID and dealer code as the two operations above but targets the
        ''' TrackableItemListForID action, so it returns item rows rather than number rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableItemListForID(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The returned array is unpacked at index 0 only. Any extra data in the response is
            ' not exposed by this method.
            Dim results() As Object = Me.Invoke("TrackableItemListForID", New Object() {TrackableItemID, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub TrackableItemListForIDAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemListForIDAsync(TrackableItemID, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' The lazy delegate assignment is not locked. Starting the first two calls from different
        ''' threads at the same moment may build two equal delegates, and either one routes
        ''' completions to the same handler.
        ''' </summary>
        Public Overloads Sub TrackableItemListForIDAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListForIDOperationCompleted Is Nothing) Then
                Me.TrackableItemListForIDOperationCompleted = AddressOf Me.OnTrackableItemListForIDOperationCompleted
            End If
            ' The parameters are passed in declaration order, matching the synchronous function's
            ' Invoke call above.
            Me.InvokeAsync("TrackableItemListForID", New Object() {TrackableItemID, strDealerCode}, Me.TrackableItemListForIDOperationCompleted, userState)
        End Sub

        Private Sub OnTrackableItemListForIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on whatever context InvokeAsync captured when the call
                ' began. For a UI caller that is normally the UI thread.
                RaiseEvent TrackableItemListForIDCompleted(Me, New TrackableItemListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The .NET name IsTrackableItemExist differs from the wire name. RequestElementName and
        ''' ResponseElementName set the XML element names to TrackableItemWIthoutTrackableItemID, so
        ''' the service sees that operation and never the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemWIthoutTrackableItemID", RequestElementName:="TrackableItemWIthoutTrackableItemID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemWIthoutTrackableItemIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsTrackableItemExist(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemWIthoutTrackableItemIDResult")> Boolean
            ' With no WebMethodAttribute MessageName on this overload, the base class keys its
            ' metadata by the plain method name. That is why "IsTrackableItemExist" is passed
            ' here, while the two later overloads pass their MessageName values.
            Dim results() As Object = Me.Invoke("IsTrackableItemExist", New Object() {sTrackableNumber, iTrackableFormatTypeID, strDealerCode})
            ' The Boolean is read from the element named TrackableItemWIthoutTrackableItemIDResult
            ' by the XmlElementAttribute on the return type. Renaming that attribute would stop
            ' the response from mapping onto this return value.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' The number, format type and dealer code are passed through unchanged, with a Nothing
        ''' user state.
        ''' </summary>
        Public Overloads Sub IsTrackableItemExistAsync(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String)
            Me.IsTrackableItemExistAsync(sTrackableNumber, iTrackableFormatTypeID, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub IsTrackableItemExistAsync(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.IsTrackableItemExistOperationCompleted Is Nothing) Then
                Me.IsTrackableItemExistOperationCompleted = AddressOf Me.OnIsTrackableItemExistOperationCompleted
            End If
            ' The three-element array {sTrackableNumber, iTrackableFormatTypeID, strDealerCode}
            ' picks this overload's metadata through the name "IsTrackableItemExist", not through
            ' the argument count.
            Me.InvokeAsync("IsTrackableItemExist", New Object() {sTrackableNumber, iTrackableFormatTypeID, strDealerCode}, Me.IsTrackableItemExistOperationCompleted, userState)
        End Sub

        Private Sub OnIsTrackableItemExistOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsTrackableItemExistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object carries the Boolean result inside Results. When Error is
                ' set, that value must not be read as a "does not exist" answer.
                RaiseEvent IsTrackableItemExistCompleted(Me, New IsTrackableItemExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' MessageName gives this overload the unique key IsTrackableItemExist1. Overloads that
        ''' share a .NET name cannot share a metadata key, so the base class needs this to tell them
        ''' apart.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="IsTrackableItemExist1"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListWIthTrackableItemID", RequestElementName:="TrackableItemListWIthTrackableItemID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListWIthTrackableItemIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsTrackableItemExist(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListWIthTrackableItemIDResult")> Boolean
            ' Passing "IsTrackableItemExist1" selects the four-parameter overload's metadata. The
            ' array order {number, format type, item ID, dealer code} must follow that overload's
            ' parameter order.
            Dim results() As Object = Me.Invoke("IsTrackableItemExist1", New Object() {sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, strDealerCode})
            ' The result comes from the element TrackableItemListWIthTrackableItemIDResult, which
            ' is named by the return-type attribute. The SOAP action itself is
            ' TrackableItemListWIthTrackableItemID.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' The Async name carries the suffix 1 so that it does not clash with the three-parameter
        ''' Async subs above. It forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub IsTrackableItemExist1Async(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String)
            Me.IsTrackableItemExist1Async(sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub IsTrackableItemExist1Async(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.IsTrackableItemExist1OperationCompleted Is Nothing) Then
                ' This overload has its own delegate field and handler, so its completions raise
                ' IsTrackableItemExist1Completed and not the event of the three-parameter
                ' overload.
                Me.IsTrackableItemExist1OperationCompleted = AddressOf Me.OnIsTrackableItemExist1OperationCompleted
            End If
            ' The operation name must stay in step with the MessageName in the attribute above the
            ' synchronous function. A mismatch would make the base class fail to find the method's
            ' metadata.
            Me.InvokeAsync("IsTrackableItemExist1", New Object() {sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, strDealerCode}, Me.IsTrackableItemExist1OperationCompleted, userState)
        End Sub

        Private Sub OnIsTrackableItemExist1OperationCompleted(ByVal arg As Object)
            If (Not (Me.IsTrackableItemExist1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to this event receive only completions of the four-parameter check.
                RaiseEvent IsTrackableItemExist1Completed(Me, New IsTrackableItemExist1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The third overload uses MessageName IsTrackableItemExist2. Its SOAP action and element
        ''' names are the plain IsTrackableItemExist, the name the first overload avoided on the
        ''' wire by renaming its elements.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="IsTrackableItemExist2"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IsTrackableItemExist", RequestElementName:="IsTrackableItemExist", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="IsTrackableItemExistResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsTrackableItemExist(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("IsTrackableItemExistResult")> Boolean
            ' Five arguments are sent in the order {number, format type, item ID, status ID,
            ' dealer code}. For example, ("N", 1, 7, 3, "D") becomes {"N", 1, 7, 3, "D"}.
            Dim results() As Object = Me.Invoke("IsTrackableItemExist2", New Object() {sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, iItemStatusID, strDealerCode})
            ' The Boolean is read from IsTrackableItemExistResult, the element named on the return
            ' type.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Forwards to the user-state overload with Nothing.
        ''' </summary>
        Public Overloads Sub IsTrackableItemExist2Async(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String)
            Me.IsTrackableItemExist2Async(sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, iItemStatusID, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub IsTrackableItemExist2Async(ByVal sTrackableNumber As String, ByVal iTrackableFormatTypeID As Integer, ByVal iTrackableItemID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.IsTrackableItemExist2OperationCompleted Is Nothing) Then
                Me.IsTrackableItemExist2OperationCompleted = AddressOf Me.OnIsTrackableItemExist2OperationCompleted
            End If
            ' The name "IsTrackableItemExist2" ties this async call to the five-parameter
            ' overload's metadata.
            Me.InvokeAsync("IsTrackableItemExist2", New Object() {sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, iItemStatusID, strDealerCode}, Me.IsTrackableItemExist2OperationCompleted, userState)
        End Sub

        Private Sub OnIsTrackableItemExist2OperationCompleted(ByVal arg As Object)
            If (Not (Me.IsTrackableItemExist2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' IsTrackableItemExist2Completed is raised only for this overload's calls, because
                ' its delegate field points only at this handler.
                RaiseEvent IsTrackableItemExist2Completed(Me, New IsTrackableItemExist2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Six parameters are sent, including a Boolean flag, bWithTrackableDetails. Its meaning is
        ''' decided by the service; the proxy only serializes it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListWithTrackables", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableItemListWithTrackables(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Calling with SiteID 1, LocationID 2, ProductID 3, ItemStatusID 4, True and "D" sends
            ' {1, 2, 3, 4, True, "D"} in that exact order.
            Dim results() As Object = Me.Invoke("TrackableItemListWithTrackables", New Object() {SiteID, LocationID, ProductID, ItemStatusID, bWithTrackableDetails, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TrackableItemListWithTrackablesAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String)
            Me.TrackableItemListWithTrackablesAsync(SiteID, LocationID, ProductID, ItemStatusID, bWithTrackableDetails, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub TrackableItemListWithTrackablesAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListWithTrackablesOperationCompleted Is Nothing) Then
                Me.TrackableItemListWithTrackablesOperationCompleted = AddressOf Me.OnTrackableItemListWithTrackablesOperationCompleted
            End If
            ' Uses the same argument order as the synchronous call, so both paths send identical
            ' requests.
            Me.InvokeAsync("TrackableItemListWithTrackables", New Object() {SiteID, LocationID, ProductID, ItemStatusID, bWithTrackableDetails, strDealerCode}, Me.TrackableItemListWithTrackablesOperationCompleted, userState)
        End Sub

        Private Sub OnTrackableItemListWithTrackablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListWithTrackablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when TrackableItemListWithTrackablesCompleted has at least one
                ' handler attached.
                RaiseEvent TrackableItemListWithTrackablesCompleted(Me, New TrackableItemListWithTrackablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Differs from TrackableItemListWithTrackables by an extra TrackableItemID placed between
        ''' ItemStatusID and the details flag. It uses its own singular-named SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListWithTrackable", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableItemListWithTrackable(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven arguments are sent. TrackableItemID is fifth, so reordering the parameters
            ' would shift the Boolean flag into an integer position and break serialization.
            Dim results() As Object = Me.Invoke("TrackableItemListWithTrackable", New Object() {SiteID, LocationID, ProductID, ItemStatusID, TrackableItemID, bWithTrackableDetails, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TrackableItemListWithTrackableAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String)
            Me.TrackableItemListWithTrackableAsync(SiteID, LocationID, ProductID, ItemStatusID, TrackableItemID, bWithTrackableDetails, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub TrackableItemListWithTrackableAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal bWithTrackableDetails As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListWithTrackableOperationCompleted Is Nothing) Then
                Me.TrackableItemListWithTrackableOperationCompleted = AddressOf Me.OnTrackableItemListWithTrackableOperationCompleted
            End If
            ' The seven-element argument array mirrors the synchronous call exactly.
            Me.InvokeAsync("TrackableItemListWithTrackable", New Object() {SiteID, LocationID, ProductID, ItemStatusID, TrackableItemID, bWithTrackableDetails, strDealerCode}, Me.TrackableItemListWithTrackableOperationCompleted, userState)
        End Sub

        Private Sub OnTrackableItemListWithTrackableOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListWithTrackableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only completions of this operation reach
                ' TrackableItemListWithTrackableCompleted, because the operation's delegate field
                ' points only at this handler.
                RaiseEvent TrackableItemListWithTrackableCompleted(Me, New TrackableItemListWithTrackableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The widest call here, with nine parameters: six integers and three strings, ending with
        ''' the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForInternalTransfer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableItemListForInternalTransfer(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ContainerID As Integer, ByVal BatchNumber As String, ByVal GRNID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is {SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber,
            ' GRNID, TrackableNo, strDealerCode}. BatchNumber and TrackableNo are strings sitting
            ' between integers, so positions must not be shuffled.
            Dim results() As Object = Me.Invoke("TrackableItemListForInternalTransfer", New Object() {SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber, GRNID, TrackableNo, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards all nine values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TrackableItemListForInternalTransferAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ContainerID As Integer, ByVal BatchNumber As String, ByVal GRNID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String)
            Me.TrackableItemListForInternalTransferAsync(SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber, GRNID, TrackableNo, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub TrackableItemListForInternalTransferAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ContainerID As Integer, ByVal BatchNumber As String, ByVal GRNID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListForInternalTransferOperationCompleted Is Nothing) Then
                Me.TrackableItemListForInternalTransferOperationCompleted = AddressOf Me.OnTrackableItemListForInternalTransferOperationCompleted
            End If
            ' Sends the same nine-element array as the synchronous call.
            Me.InvokeAsync("TrackableItemListForInternalTransfer", New Object() {SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber, GRNID, TrackableNo, strDealerCode}, Me.TrackableItemListForInternalTransferOperationCompleted, userState)
        End Sub

        Private Sub OnTrackableItemListForInternalTransferOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForInternalTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get Error and Cancelled as well as Results, and must check those two
                ' before using the DataSet.
                RaiseEvent TrackableItemListForInternalTransferCompleted(Me, New TrackableItemListForInternalTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Declared Overloads, although this block has only the single synchronous
        ''' TrackableItemList function. It takes the same site, location, product and status filters
        ''' as TrackableItemListWithTrackables, without the details flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Overloads Function TrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments are sent: {SiteID, LocationID, ProductID, ItemStatusID,
            ' strDealerCode}.
            Dim results() As Object = Me.Invoke("TrackableItemList", New Object() {SiteID, LocationID, ProductID, ItemStatusID, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemListAsync(SiteID, LocationID, ProductID, ItemStatusID, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub TrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListOperationCompleted Is Nothing) Then
                Me.TrackableItemListOperationCompleted = AddressOf Me.OnTrackableItemListOperationCompleted
            End If
            ' The operation name "TrackableItemList" must match the synchronous function's name
            ' for the base class's metadata lookup.
            Me.InvokeAsync("TrackableItemList", New Object() {SiteID, LocationID, ProductID, ItemStatusID, strDealerCode}, Me.TrackableItemListOperationCompleted, userState)
        End Sub

        Private Sub OnTrackableItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when TrackableItemListCompleted has a subscriber.
                RaiseEvent TrackableItemListCompleted(Me, New TrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes a ConnectionDefinitionID in third position, before ProductID, unlike the other
        ''' list calls where ProductID follows LocationID directly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SimCardTrackableItemListForProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SimCardTrackableItemListForProduct(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' With SiteID 1, LocationID 2, ConnectionDefinitionID 9, ProductID 3 and "D", the
            ' request array is {1, 2, 9, 3, "D"}. ProductID is fourth, not third.
            Dim results() As Object = Me.Invoke("SimCardTrackableItemListForProduct", New Object() {SiteID, LocationID, ConnectionDefinitionID, ProductID, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub SimCardTrackableItemListForProductAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.SimCardTrackableItemListForProductAsync(SiteID, LocationID, ConnectionDefinitionID, ProductID, strDealerCode, Nothing)
        End Sub

        Public Overloads Sub SimCardTrackableItemListForProductAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SimCardTrackableItemListForProductOperationCompleted Is Nothing) Then
                Me.SimCardTrackableItemListForProductOperationCompleted = AddressOf Me.OnSimCardTrackableItemListForProductOperationCompleted
            End If
            ' Passes the arguments in the same order as the synchronous call, with
            ' ConnectionDefinitionID before ProductID.
            Me.InvokeAsync("SimCardTrackableItemListForProduct", New Object() {SiteID, LocationID, ConnectionDefinitionID, ProductID, strDealerCode}, Me.SimCardTrackableItemListForProductOperationCompleted, userState)
        End Sub

        Private Sub OnSimCardTrackableItemListForProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.SimCardTrackableItemListForProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last operation of its kind in the class. It follows the same pattern
                ' of checking for subscribers and wrapping the base completion arguments before
                ' raising its own Completed event.
                RaiseEvent SimCardTrackableItemListForProductCompleted(Me, New SimCardTrackableItemListForProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
