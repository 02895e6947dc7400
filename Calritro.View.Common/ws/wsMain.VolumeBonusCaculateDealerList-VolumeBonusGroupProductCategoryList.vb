' Client-side SOAP calls to the wsMain service's volume bonus operations: dealer lists, bonus
' calculations and the lookup lists for a volume bonus group. Each operation has three entry
' points that share one pattern. A synchronous function passes its arguments, in declared order,
' to Invoke and casts the first result. A short Async overload forwards with a Nothing user state
' to a long overload, which creates and caches a completion delegate once and hands it to
' InvokeAsync. When the call finishes, that delegate runs the matching On...Completed handler,
' which raises the operation's Completed event, so callers must subscribe to the event before
' starting the async call or the result is dropped.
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
        ''' Completion callback for the NetworkVolumeBonusCalculateNetworkDetailsList operation,
        ''' with the same shape as every other On...Completed handler in this class. Its parameter
        ''' is typed Object because it has to fit the SendOrPostCallback signature that InvokeAsync
        ''' expects, so the real argument type is only recovered by the cast below.
        ''' </summary>
        Private Sub OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted(ByVal arg As Object)
            ' In Visual Basic, declaring an event X creates a hidden delegate field named XEvent,
            ' so comparing it with Nothing tests whether anyone has subscribed. When nobody has,
            ' the handler returns without building the event arguments, and the outcome of the
            ' call, including any error, is discarded without notice.
            If (Not (Me.NetworkVolumeBonusCalculateNetworkDetailsListCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, so this cast
                ' holds for calls started through InvokeAsync; any other argument type would throw
                ' InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event arguments carry the raw Results array together with Error,
                ' Cancelled and the caller's UserState. A subscriber should check Error and
                ' Cancelled first, because a failed or cancelled call gives no usable result.
                RaiseEvent NetworkVolumeBonusCalculateNetworkDetailsListCompleted(Me, New NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateDealerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusCaculateDealerList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and looks up the operation by this string,
            ' so the string must match the name the proxy method is registered under. The object
            ' array is serialized by position into the wrapped request, so Year, month and
            ' strDealerCode must stay in the same order as the parameters. A SOAP fault comes back
            ' as a SoapException and a transport failure as a WebException, and both propagate to
            ' the caller.
            Dim results() As Object = Me.Invoke("VolumeBonusCaculateDealerList", New Object() {Year, month, strDealerCode})
            ' Element 0 of the results array is the deserialized return value. CType succeeds when
            ' it is a DataSet and passes Nothing through when the service returned no value. Any
            ' other type throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateDealerListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String)
            ' Convenience form: passing Nothing as userState means the completed event cannot tell
            ' this call apart from other calls that also carry no state, and the call cannot be
            ' singled out for cancellation.
            Me.VolumeBonusCaculateDealerListAsync(Year, month, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateDealerListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call and then kept in
            ' this field, so later calls reuse the same delegate instead of allocating a new one
            ' each time.
            If (Me.VolumeBonusCaculateDealerListOperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculateDealerListOperationCompleted = AddressOf Me.OnVolumeBonusCaculateDealerListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response arrives, the delegate is run through
            ' the synchronization context that was current when this method was called, for
            ' example a UI thread, and userState comes back unchanged as UserState in the
            ' completed event. A non-Nothing userState can also be passed to CancelAsync to cancel
            ' this particular call.
            Me.InvokeAsync("VolumeBonusCaculateDealerList", New Object() {Year, month, strDealerCode}, Me.VolumeBonusCaculateDealerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the handler above, raising VolumeBonusCaculateDealerListCompleted for
        ''' calls started by VolumeBonusCaculateDealerListAsync.
        ''' </summary>
        Private Sub OnVolumeBonusCaculateDealerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculateDealerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusCaculateDealerListCompleted(Me, New VolumeBonusCaculateDealerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus Dealer list with criteria", RequestElementName:="Volume Bonus Dealer list with criteria", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Volume Bonus Dealer list with criteriaResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="VolumeBonusCaculateDealerList1")>  _
        Public Function VolumeBonusCaculateDealerList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String) As <System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer list with criteriaResult")> System.Data.DataSet
            ' The name passed here is VolumeBonusCaculateDealerList1, the MessageName from the
            ' WebMethod attribute above. This is how the seven-argument overload is kept apart
            ' from the three-argument VolumeBonusCaculateDealerList, since both share the same
            ' Visual Basic method name. The array must list all seven values in parameter order.
            ' DealerIDs at index 4 and NetworkIDs at index 6 are both strings, so swapping them
            ' would still compile but would send each value under the other element's name.
            Dim results() As Object = Me.Invoke("VolumeBonusCaculateDealerList1", New Object() {Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateDealerList1Async(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
            ' The async form takes a distinct name with the 1 suffix instead of overloading
            ' VolumeBonusCaculateDealerListAsync. This works because the two operations have their
            ' own completed events and callbacks, even though the sync functions share a name.
            Me.VolumeBonusCaculateDealerList1Async(Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateDealerList1Async(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String, ByVal userState As Object)
            ' This overload has its own cached delegate field, separate from the one used by the
            ' three-argument dealer list call, so the two kinds of completion never cross.
            If (Me.VolumeBonusCaculateDealerList1OperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculateDealerList1OperationCompleted = AddressOf Me.OnVolumeBonusCaculateDealerList1OperationCompleted
            End If
            ' Same seven-element array as the synchronous call, sent under the MessageName
            ' VolumeBonusCaculateDealerList1, so a result arrives only through
            ' VolumeBonusCaculateDealerList1Completed and never through
            ' VolumeBonusCaculateDealerListCompleted.
            Me.InvokeAsync("VolumeBonusCaculateDealerList1", New Object() {Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs}, Me.VolumeBonusCaculateDealerList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusCaculateDealerList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculateDealerList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusCaculateDealerList1Completed(Me, New VolumeBonusCaculateDealerList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus Dealer Details list with crit"& _ 
            "eria", RequestElementName:="Volume Bonus Dealer Details list with criteria", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Volume Bonus Dealer Details list with criteriaResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusCaculateDealerDetailList(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String) As <System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer Details list with criteriaResult")> System.Data.DataSet
            ' This operation has no WebMethod MessageName because its method name is not
            ' overloaded, so the plain method name identifies it to Invoke. It takes the same
            ' seven filter arguments as the criteria dealer list and returns a DataSet through the
            ' same index-0 cast.
            Dim results() As Object = Me.Invoke("VolumeBonusCaculateDealerDetailList", New Object() {Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateDealerDetailListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
            ' Passes Nothing as userState; use the eight-argument overload when several detail
            ' list calls run at once and the completed event must tell them apart.
            Me.VolumeBonusCaculateDealerDetailListAsync(Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateDealerDetailListAsync(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String, ByVal userState As Object)
            If (Me.VolumeBonusCaculateDealerDetailListOperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculateDealerDetailListOperationCompleted = AddressOf Me.OnVolumeBonusCaculateDealerDetailListOperationCompleted
            End If
            ' The seven-element argument array must keep the same order as in the synchronous
            ' VolumeBonusCaculateDealerDetailList call, because both are sent as the same wrapped
            ' request.
            Me.InvokeAsync("VolumeBonusCaculateDealerDetailList", New Object() {Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs}, Me.VolumeBonusCaculateDealerDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusCaculateDealerDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculateDealerDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises VolumeBonusCaculateDealerDetailListCompleted only when it has
                ' subscribers; the detail list DataSet is in the Results array of the arguments
                ' built here.
                RaiseEvent VolumeBonusCaculateDealerDetailListCompleted(Me, New VolumeBonusCaculateDealerDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusCaculate(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As Object
            ' The DataSet argument is serialized into the request XML. Any changes the service
            ' makes to it are not written back to the caller's ds object, so the only thing that
            ' returns from the server is the value in results(0).
            Dim results() As Object = Me.Invoke("VolumeBonusCaculate", New Object() {ds, Year, month, strDealerCode})
            ' No cast is applied, because the declared return type is Object. The caller gets
            ' whatever the XML deserializer produced, or Nothing, and must check its runtime type
            ' before using it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateAsync(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusCaculateAsync(ds, Year, month, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateAsync(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusCaculateOperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculateOperationCompleted = AddressOf Me.OnVolumeBonusCaculateOperationCompleted
            End If
            ' The DataSet travels in position 0 of the argument array, ahead of the period and
            ' dealer code, matching the parameter order of VolumeBonusCaculate.
            Me.InvokeAsync("VolumeBonusCaculate", New Object() {ds, Year, month, strDealerCode}, Me.VolumeBonusCaculateOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusCaculateOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusCaculateCompleted(Me, New VolumeBonusCaculateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus calculate with criteria", RequestElementName:="Volume Bonus calculate with criteria", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Volume Bonus calculate with criteriaResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="VolumeBonusCaculate1")>  _
        Public Function VolumeBonusCaculate(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String) As <System.Xml.Serialization.XmlElementAttribute("Volume Bonus calculate with criteriaResult")> Object
            ' VolumeBonusCaculate1 is the MessageName that separates this five-argument overload
            ' from the four-argument VolumeBonusCaculate. NetworkIDs is appended at index 4, after
            ' strDealerCode, so the first four positions line up with the simpler call.
            Dim results() As Object = Me.Invoke("VolumeBonusCaculate1", New Object() {ds, Year, month, strDealerCode, NetworkIDs})
            ' As with the four-argument overload, the Object result is returned uncast.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculate1Async(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String)
            Me.VolumeBonusCaculate1Async(ds, Year, month, strDealerCode, NetworkIDs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculate1Async(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String, ByVal userState As Object)
            If (Me.VolumeBonusCaculate1OperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculate1OperationCompleted = AddressOf Me.OnVolumeBonusCaculate1OperationCompleted
            End If
            ' Goes out under the name VolumeBonusCaculate1, so its completion is reported only
            ' through VolumeBonusCaculate1Completed and stays apart from the four-argument
            ' calculation's event.
            Me.InvokeAsync("VolumeBonusCaculate1", New Object() {ds, Year, month, strDealerCode, NetworkIDs}, Me.VolumeBonusCaculate1OperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusCaculate1OperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculate1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap an untyped result, so a subscriber has to inspect its
                ' runtime type, just as callers of the synchronous overload do.
                RaiseEvent VolumeBonusCaculate1Completed(Me, New VolumeBonusCaculate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusCaculateNetwork(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same DataSet, year, month and dealer code arguments as VolumeBonusCaculate
            ' but returns a DataSet cast from results(0) instead of a raw Object, so a non-DataSet
            ' reply throws InvalidCastException here rather than reaching the caller.
            Dim results() As Object = Me.Invoke("VolumeBonusCaculateNetwork", New Object() {ds, Year, month, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateNetworkAsync(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusCaculateNetworkAsync(ds, Year, month, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusCaculateNetworkAsync(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusCaculateNetworkOperationCompleted Is Nothing) Then
                Me.VolumeBonusCaculateNetworkOperationCompleted = AddressOf Me.OnVolumeBonusCaculateNetworkOperationCompleted
            End If
            ' Four arguments in the same order as the synchronous VolumeBonusCaculateNetwork, with
            ' the DataSet first.
            Me.InvokeAsync("VolumeBonusCaculateNetwork", New Object() {ds, Year, month, strDealerCode}, Me.VolumeBonusCaculateNetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusCaculateNetworkOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusCaculateNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusCaculateNetworkCompleted(Me, New VolumeBonusCaculateNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupList(ByVal VolumeBonusGroupID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' VolumeBonusGroupID and SupplierID are both Integer and sit at indexes 0 and 1, so
            ' passing them in the wrong order compiles but sends each value under the other
            ' element's name.
            Dim results() As Object = Me.Invoke("VolumeBonusGroupList", New Object() {VolumeBonusGroupID, SupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupListAsync(ByVal VolumeBonusGroupID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusGroupListAsync(VolumeBonusGroupID, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupListAsync(ByVal VolumeBonusGroupID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusGroupListOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupListOperationCompleted = AddressOf Me.OnVolumeBonusGroupListOperationCompleted
            End If
            ' Uses the same three-element array as the synchronous call; the group list DataSet
            ' arrives later in VolumeBonusGroupListCompleted.
            Me.InvokeAsync("VolumeBonusGroupList", New Object() {VolumeBonusGroupID, SupplierID, strDealerCode}, Me.VolumeBonusGroupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusGroupListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusGroupListCompleted(Me, New VolumeBonusGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupDetailList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two-element request holding the group ID at index 0 and the dealer code at index 1.
            ' The connection type, business type and product category lists below send the same
            ' two values in the same order.
            Dim results() As Object = Me.Invoke("VolumeBonusGroupDetailList", New Object() {VolumeBonusGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupDetailListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusGroupDetailListAsync(VolumeBonusGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupDetailListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusGroupDetailListOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupDetailListOperationCompleted = AddressOf Me.OnVolumeBonusGroupDetailListOperationCompleted
            End If
            ' Reuses the cached VolumeBonusGroupDetailListOperationCompleted delegate, so each
            ' detail list completion goes only to OnVolumeBonusGroupDetailListOperationCompleted.
            Me.InvokeAsync("VolumeBonusGroupDetailList", New Object() {VolumeBonusGroupID, strDealerCode}, Me.VolumeBonusGroupDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusGroupDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusGroupDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusGroupDetailListCompleted(Me, New VolumeBonusGroupDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupConnectionTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupConnectionTypeList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two-argument request as the group detail list, sent under
            ' VolumeBonusGroupConnectionTypeList, with the reply cast to DataSet from results(0).
            Dim results() As Object = Me.Invoke("VolumeBonusGroupConnectionTypeList", New Object() {VolumeBonusGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupConnectionTypeListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusGroupConnectionTypeListAsync(VolumeBonusGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupConnectionTypeListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusGroupConnectionTypeListOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupConnectionTypeListOperationCompleted = AddressOf Me.OnVolumeBonusGroupConnectionTypeListOperationCompleted
            End If
            ' Completion for this call is reported only through
            ' VolumeBonusGroupConnectionTypeListCompleted, so a screen that loads several group
            ' lists at once needs a handler on each event.
            Me.InvokeAsync("VolumeBonusGroupConnectionTypeList", New Object() {VolumeBonusGroupID, strDealerCode}, Me.VolumeBonusGroupConnectionTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusGroupConnectionTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusGroupConnectionTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusGroupConnectionTypeListCompleted(Me, New VolumeBonusGroupConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupBusinessTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupBusinessTypeList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sent under VolumeBonusGroupBusinessTypeList with the same argument order as the
            ' other group lookups; a non-DataSet reply throws InvalidCastException at the cast.
            Dim results() As Object = Me.Invoke("VolumeBonusGroupBusinessTypeList", New Object() {VolumeBonusGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupBusinessTypeListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusGroupBusinessTypeListAsync(VolumeBonusGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupBusinessTypeListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusGroupBusinessTypeListOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupBusinessTypeListOperationCompleted = AddressOf Me.OnVolumeBonusGroupBusinessTypeListOperationCompleted
            End If
            ' The userState given here is returned in VolumeBonusGroupBusinessTypeListCompleted,
            ' which lets one handler match replies to requests when several group IDs are loaded
            ' at once.
            Me.InvokeAsync("VolumeBonusGroupBusinessTypeList", New Object() {VolumeBonusGroupID, strDealerCode}, Me.VolumeBonusGroupBusinessTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusGroupBusinessTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusGroupBusinessTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VolumeBonusGroupBusinessTypeListCompleted(Me, New VolumeBonusGroupBusinessTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupProductCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupProductCategoryList(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sent under VolumeBonusGroupProductCategoryList; apart from that name, the request,
            ' the index-0 cast and the error behaviour are the same as for the other group
            ' lookups.
            Dim results() As Object = Me.Invoke("VolumeBonusGroupProductCategoryList", New Object() {VolumeBonusGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupProductCategoryListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String)
            Me.VolumeBonusGroupProductCategoryListAsync(VolumeBonusGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupProductCategoryListAsync(ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VolumeBonusGroupProductCategoryListOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupProductCategoryListOperationCompleted = AddressOf Me.OnVolumeBonusGroupProductCategoryListOperationCompleted
            End If
            ' Like every async call in this class, this returns before the request completes, so
            ' code that needs the product category list must wait for
            ' VolumeBonusGroupProductCategoryListCompleted rather than read anything right after
            ' this line.
            Me.InvokeAsync("VolumeBonusGroupProductCategoryList", New Object() {VolumeBonusGroupID, strDealerCode}, Me.VolumeBonusGroupProductCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusGroupProductCategoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VolumeBonusGroupProductCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Last handler in the class: it raises
                ' VolumeBonusGroupProductCategoryListCompleted with the results, error, cancel
                ' flag and user state taken from the InvokeCompletedEventArgs.
                RaiseEvent VolumeBonusGroupProductCategoryListCompleted(Me, New VolumeBonusGroupProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
