' Client-side SOAP proxy operations for a remote service. Each operation has a blocking call, two
' Async starters and a private completion handler. The blocking form passes its arguments to
' Invoke in signature order and casts the first returned value to a DataSet. The Async form
' creates one SendOrPostCallback per operation on first use and stores it in a field that later
' calls reuse. It hands that callback and the caller's userState to InvokeAsync, and the handler
' then raises the operation's Completed event with the call's results, error, cancel flag and
' state. Every call sends strDealerCode alongside its key or DataSet, and the three NetworkSelect
' overloads are told apart on the wire by message name.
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
        ''' Same shape as the other completion handlers, but for the TrackableFormatSave operation:
        ''' it raises TrackableFormatSaveCompleted, which is a different event from the
        ''' TrackableFormatTypeSaveCompleted event raised by
        ''' OnTrackableFormatTypeSaveOperationCompleted.
        ''' </summary>
        Private Sub OnTrackableFormatSaveOperationCompleted(ByVal arg As Object)
            ' TrackableFormatSaveCompletedEvent is the hidden delegate field Visual Basic creates
            ' for the TrackableFormatSaveCompleted event, so testing it skips building event args
            ' when no handler is attached.
            If (Not (Me.TrackableFormatSaveCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, so
                ' this direct cast matches what the callback receives. Results is the array of
                ' values the service returned.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so subscribers
                ' get back the exact userState object the caller gave to the Async method.
                RaiseEvent TrackableFormatSaveCompleted(Me, New TrackableFormatSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableFormatTypeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatTypeSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the proxy method by this name, writes the array items in this order
            ' into the wrapped request element, sends it and blocks until the reply arrives. A
            ' SOAP fault from the service surfaces as a SoapException and a transport failure as a
            ' WebException; neither is caught here.
            Dim results() As Object = Me.Invoke("TrackableFormatTypeSave", New Object() {dsChanges, strDealerCode})
            ' Index 0 of results holds the operation's return value. CType turns a Nothing entry
            ' into Nothing without throwing, so callers must allow for a missing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passing Nothing as userState leaves the call with no state object. The Completed
            ' handler then cannot tell overlapping calls apart by UserState, and CancelAsync has
            ' no key to target this one with.
            Me.TrackableFormatTypeSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance, on the first async call.
            ' Every later TrackableFormatTypeSave async call on that instance reuses it.
            If (Me.TrackableFormatTypeSaveOperationCompleted Is Nothing) Then
                Me.TrackableFormatTypeSaveOperationCompleted = AddressOf Me.OnTrackableFormatTypeSaveOperationCompleted
            End If
            ' InvokeAsync returns at once while the request runs in the background. The callback
            ' is posted through the synchronization context captured at this moment, so in a UI
            ' application the Completed event fires on the thread that started the call. A
            ' non-Nothing userState still held by another pending call on this proxy is rejected.
            Me.InvokeAsync("TrackableFormatTypeSave", New Object() {dsChanges, strDealerCode}, Me.TrackableFormatTypeSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableFormatTypeSaveOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the finished call is dropped here silently, including
            ' any exception it carried in Error.
            If (Not (Me.TrackableFormatTypeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result DataSet is not read here; it stays inside Results until a subscriber
                ' asks the event args for it.
                RaiseEvent TrackableFormatTypeSaveCompleted(Me, New TrackableFormatTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkLogoSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkLogoSelect(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' NetworkID is boxed into the Object array, and the serializer writes it as an integer
            ' element before strDealerCode.
            Dim results() As Object = Me.Invoke("NetworkLogoSelect", New Object() {NetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkLogoSelectAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            ' The short form only fills in Nothing for userState, so both overloads share the
            ' callback and the event.
            Me.NetworkLogoSelectAsync(NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkLogoSelectAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkLogoSelectOperationCompleted Is Nothing) Then
                Me.NetworkLogoSelectOperationCompleted = AddressOf Me.OnNetworkLogoSelectOperationCompleted
            End If
            ' The string must equal the name Invoke and InvokeAsync use to look up the operation's
            ' metadata. Renaming the method without updating both strings breaks the sync and
            ' async forms alike.
            Me.InvokeAsync("NetworkLogoSelect", New Object() {NetworkID, strDealerCode}, Me.NetworkLogoSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkLogoSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkLogoSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler runs once per finished call, so two calls started together raise
                ' NetworkLogoSelectCompleted twice, in whatever order their replies arrive.
                RaiseEvent NetworkLogoSelectCompleted(Me, New NetworkLogoSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkSelect01", RequestElementName:="NetworkSelect01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="NetworkSelect01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkSelect(ByVal NetworkID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("NetworkSelect01Result")> System.Data.DataSet
            ' "NetworkSelect" names this two-argument overload because it carries no MessageName.
            ' The service itself sees the SOAP action and element names NetworkSelect01 and
            ' NetworkSelect01Response.
            Dim results() As Object = Me.Invoke("NetworkSelect", New Object() {NetworkID, strDealerCode})
            ' The reply value is read from the NetworkSelect01Result element, as set by the
            ' XmlElementAttribute on the return type, not from a default NetworkSelectResult
            ' element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkSelectAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            Me.NetworkSelectAsync(NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkSelectAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkSelectOperationCompleted Is Nothing) Then
                Me.NetworkSelectOperationCompleted = AddressOf Me.OnNetworkSelectOperationCompleted
            End If
            ' Each NetworkSelect overload has its own callback field, handler and event, so
            ' completions of the three variants never reach one another's subscribers.
            Me.InvokeAsync("NetworkSelect", New Object() {NetworkID, strDealerCode}, Me.NetworkSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to NetworkSelectCompleted hear only about this two-argument variant.
                RaiseEvent NetworkSelectCompleted(Me, New NetworkSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkSelect02", RequestElementName:="NetworkSelect02", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="NetworkSelect02Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="NetworkSelect1")>  _
        Public Function NetworkSelect(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("NetworkSelect02Result")> System.Data.DataSet
            ' "NetworkSelect1" is this overload's MessageName, not a method name. Three proxy
            ' methods are all called NetworkSelect, and only the message name lets Invoke pick
            ' this one's request shape, NetworkSelect02.
            Dim results() As Object = Me.Invoke("NetworkSelect1", New Object() {NetworkID, IsActive, strDealerCode})
            ' The value comes from the NetworkSelect02Result element named on the return type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkSelect1Async(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String)
            ' The Async names follow the message name NetworkSelect1 rather than the shared .NET
            ' name NetworkSelect.
            Me.NetworkSelect1Async(NetworkID, IsActive, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkSelect1Async(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkSelect1OperationCompleted Is Nothing) Then
                Me.NetworkSelect1OperationCompleted = AddressOf Me.OnNetworkSelect1OperationCompleted
            End If
            ' IsActive goes out as the second element, as a boolean. The array order NetworkID,
            ' IsActive, strDealerCode must match the NetworkSelect02 request, or values land in
            ' the wrong elements.
            Me.InvokeAsync("NetworkSelect1", New Object() {NetworkID, IsActive, strDealerCode}, Me.NetworkSelect1OperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkSelect1OperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkSelect1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This raises NetworkSelect1Completed, so code that called NetworkSelect with
                ' IsActive must subscribe to that event, not to NetworkSelectCompleted.
                RaiseEvent NetworkSelect1Completed(Me, New NetworkSelect1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkSelect03", RequestElementName:="NetworkSelect03", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="NetworkSelect03Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="NetworkSelect2")>  _
        Public Function NetworkSelect(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("NetworkSelect03Result")> System.Data.DataSet
            ' This overload differs from the IsActive one only by an Integer instead of a Boolean
            ' in the middle. For example, NetworkSelect(5, True, code) binds to the Boolean
            ' overload and NetworkSelect(5, 7, code) to this one. On the wire this one uses
            ' message name NetworkSelect2 and elements named NetworkSelect03.
            Dim results() As Object = Me.Invoke("NetworkSelect2", New Object() {NetworkID, supplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkSelect2Async(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String)
            Me.NetworkSelect2Async(NetworkID, supplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkSelect2Async(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkSelect2OperationCompleted Is Nothing) Then
                Me.NetworkSelect2OperationCompleted = AddressOf Me.OnNetworkSelect2OperationCompleted
            End If
            ' supplierID takes the second position, as in the NetworkSelect03 request.
            Me.InvokeAsync("NetworkSelect2", New Object() {NetworkID, supplierID, strDealerCode}, Me.NetworkSelect2OperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkSelect2OperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkSelect2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This raises NetworkSelect2Completed, so callers that passed supplierID listen
                ' there.
                RaiseEvent NetworkSelect2Completed(Me, New NetworkSelect2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkSelect_Au", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkSelect_Au(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only this call carries the cCalritroAuthenticationValue member as a SOAP header, as
            ' set by the attribute above. Set that member before calling, for both this and the
            ' async form. The other calls send no header.
            Dim results() As Object = Me.Invoke("NetworkSelect_Au", New Object() {NetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkSelect_AuAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            Me.NetworkSelect_AuAsync(NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkSelect_AuAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkSelect_AuOperationCompleted Is Nothing) Then
                Me.NetworkSelect_AuOperationCompleted = AddressOf Me.OnNetworkSelect_AuOperationCompleted
            End If
            ' The state object travels with the request and comes back in UserState, so a caller
            ' can match this reply to the NetworkID it asked for.
            Me.InvokeAsync("NetworkSelect_Au", New Object() {NetworkID, strDealerCode}, Me.NetworkSelect_AuOperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkSelect_AuOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkSelect_AuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded as is; this handler neither inspects nor rethrows it.
                RaiseEvent NetworkSelect_AuCompleted(Me, New NetworkSelect_AuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DataSet is serialized as XML into the request. The DataSet returned is a
            ' new object built from the reply, and ds itself is not changed by the call.
            Dim results() As Object = Me.Invoke("NetworkUpdate", New Object() {ds, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.NetworkUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkUpdateOperationCompleted Is Nothing) Then
                Me.NetworkUpdateOperationCompleted = AddressOf Me.OnNetworkUpdateOperationCompleted
            End If
            ' The ds reference is only captured in the argument array here. Changing ds before the
            ' background send serializes it can change what is sent.
            Me.InvokeAsync("NetworkUpdate", New Object() {ds, strDealerCode}, Me.NetworkUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' NetworkUpdateCompletedEventArgs wraps the reply; the caller's ds is still the
                ' original object.
                RaiseEvent NetworkUpdateCompleted(Me, New NetworkUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkServiceProviderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkServiceProviderList(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' As with the other list calls, NetworkID and strDealerCode are sent in that order and
            ' the reply is one DataSet.
            Dim results() As Object = Me.Invoke("NetworkServiceProviderList", New Object() {NetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkServiceProviderListAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            Me.NetworkServiceProviderListAsync(NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkServiceProviderListAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.NetworkServiceProviderListOperationCompleted Is Nothing) Then
                Me.NetworkServiceProviderListOperationCompleted = AddressOf Me.OnNetworkServiceProviderListOperationCompleted
            End If
            ' No shared state ties this callback to the other operations; only its own field and
            ' event are touched.
            Me.InvokeAsync("NetworkServiceProviderList", New Object() {NetworkID, strDealerCode}, Me.NetworkServiceProviderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkServiceProviderListOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkServiceProviderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NetworkServiceProviderListCompleted(Me, New NetworkServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditTermList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditTermList(ByVal iCreditTermID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iCreditTermID goes out as an integer element; what a given value selects is decided
            ' by the service.
            Dim results() As Object = Me.Invoke("CreditTermList", New Object() {iCreditTermID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreditTermListAsync(ByVal iCreditTermID As Integer, ByVal strDealerCode As String)
            Me.CreditTermListAsync(iCreditTermID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreditTermListAsync(ByVal iCreditTermID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CreditTermListOperationCompleted Is Nothing) Then
                Me.CreditTermListOperationCompleted = AddressOf Me.OnCreditTermListOperationCompleted
            End If
            ' A failure here, such as an unreachable endpoint, does not throw from this Sub. It
            ' arrives later as Error in CreditTermListCompleted.
            Me.InvokeAsync("CreditTermList", New Object() {iCreditTermID, strDealerCode}, Me.CreditTermListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditTermListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreditTermListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with its
                ' userState.
                RaiseEvent CreditTermListCompleted(Me, New CreditTermListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AcceleratorList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceleratorList(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' AcceleratorList and AcceleratorWithNetwork send the same argument shape, an Integer
            ' then the dealer string, but reach different operations only by name.
            Dim results() As Object = Me.Invoke("AcceleratorList", New Object() {iAcceleratorID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AcceleratorListAsync(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String)
            Me.AcceleratorListAsync(iAcceleratorID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AcceleratorListAsync(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AcceleratorListOperationCompleted Is Nothing) Then
                Me.AcceleratorListOperationCompleted = AddressOf Me.OnAcceleratorListOperationCompleted
            End If
            ' Like every Async starter here, this returns before the service is contacted, so the
            ' caller cannot read the result until the Completed event fires.
            Me.InvokeAsync("AcceleratorList", New Object() {iAcceleratorID, strDealerCode}, Me.AcceleratorListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcceleratorListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AcceleratorListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AcceleratorListCompleted(Me, New AcceleratorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AcceleratorListForNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceleratorListForNetwork(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The key here is a network, not an accelerator, so iNetworkID is the value that
            ' selects the rows returned.
            Dim results() As Object = Me.Invoke("AcceleratorListForNetwork", New Object() {iNetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AcceleratorListForNetworkAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String)
            Me.AcceleratorListForNetworkAsync(iNetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AcceleratorListForNetworkAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AcceleratorListForNetworkOperationCompleted Is Nothing) Then
                Me.AcceleratorListForNetworkOperationCompleted = AddressOf Me.OnAcceleratorListForNetworkOperationCompleted
            End If
            ' The callback field is assigned only if it is still Nothing, so concurrent first
            ' calls at worst build two equivalent delegates.
            Me.InvokeAsync("AcceleratorListForNetwork", New Object() {iNetworkID, strDealerCode}, Me.AcceleratorListForNetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcceleratorListForNetworkOperationCompleted(ByVal arg As Object)
            If (Not (Me.AcceleratorListForNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion is raised on the captured context, so handlers may touch UI
                ' controls when the call was started from the UI thread.
                RaiseEvent AcceleratorListForNetworkCompleted(Me, New AcceleratorListForNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AcceleratorSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceleratorSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nothing here trims dsChanges, so every row it holds is serialized and sent, not just
            ' changed ones.
            Dim results() As Object = Me.Invoke("AcceleratorSave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a fresh deserialized copy; merging it back into the caller's
            ' data is left to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AcceleratorSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.AcceleratorSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AcceleratorSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AcceleratorSaveOperationCompleted Is Nothing) Then
                Me.AcceleratorSaveOperationCompleted = AddressOf Me.OnAcceleratorSaveOperationCompleted
            End If
            ' As with the blocking form, whatever dsChanges holds when the background send
            ' serializes it is what the service receives.
            Me.InvokeAsync("AcceleratorSave", New Object() {dsChanges, strDealerCode}, Me.AcceleratorSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcceleratorSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AcceleratorSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AcceleratorSaveCompleted(Me, New AcceleratorSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AcceleratorWithNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceleratorWithNetwork(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iAcceleratorID is the only key sent; the reply is cast to a DataSet like every other
            ' operation here.
            Dim results() As Object = Me.Invoke("AcceleratorWithNetwork", New Object() {iAcceleratorID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AcceleratorWithNetworkAsync(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String)
            Me.AcceleratorWithNetworkAsync(iAcceleratorID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AcceleratorWithNetworkAsync(ByVal iAcceleratorID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AcceleratorWithNetworkOperationCompleted Is Nothing) Then
                Me.AcceleratorWithNetworkOperationCompleted = AddressOf Me.OnAcceleratorWithNetworkOperationCompleted
            End If
            ' The same userState can be reused once this call completes, since only pending calls
            ' hold it.
            Me.InvokeAsync("AcceleratorWithNetwork", New Object() {iAcceleratorID, strDealerCode}, Me.AcceleratorWithNetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcceleratorWithNetworkOperationCompleted(ByVal arg As Object)
            If (Not (Me.AcceleratorWithNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last operation here, and it reaches AcceleratorWithNetworkCompleted
                ' subscribers through the same pass-through of Results, Error, Cancelled and
                ' UserState.
                RaiseEvent AcceleratorWithNetworkCompleted(Me, New AcceleratorWithNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
