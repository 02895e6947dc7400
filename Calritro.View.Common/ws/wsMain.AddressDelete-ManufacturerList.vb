' Sends calls to a remote SOAP service and returns the replies, one operation per method group,
' all through the SoapHttpClientProtocol base class this partial class inherits. Each blocking
' method packs its arguments into an object array in parameter order, passes the array to Invoke
' and casts the first element of the returned array to its declared result type. Most operations
' also have an asynchronous pair. In that pair, the short overload forwards with a Nothing user
' state, and the long one caches a completion delegate in a field on first use and hands it to
' InvokeAsync. A private handler then turns the library's InvokeCompletedEventArgs into the
' operation's own completed event. Beyond the base class, the cached delegate fields and the event
' backing fields are the state these methods touch, and every operation sends strDealerCode as its
' last argument.
Option Strict On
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressDelete(ByVal addressID As Integer, ByVal employeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke looks this method up by the name given here, reads its
            ' SoapDocumentMethodAttribute and its parameter names, serializes the array into a
            ' wrapped literal request, and blocks until a reply or a fault arrives. The string
            ' must therefore equal this function's own name, and the array must keep the parameter
            ' order. For AddressDelete(12, 5, code) the body holds one AddressDelete element with
            ' children addressID 12, employeeID 5 and strDealerCode. A SOAP fault comes back as an
            ' exception from this call, not as a False result.
            Dim results() As Object = Me.Invoke("AddressDelete", New Object() {addressID, employeeID, strDealerCode})
            ' results(0) holds the deserialized return value, and Option Strict On requires this
            ' explicit CType to turn that Object into a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddressDeleteAsync(ByVal addressID As Integer, ByVal employeeID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so the completed event reports no caller state.
            ' Callers that overlap several AddressDelete calls and need to tell the replies apart
            ' should use the four-argument overload.
            Me.AddressDeleteAsync(addressID, employeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddressDeleteAsync(ByVal addressID As Integer, ByVal employeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built once and kept in this field, so later calls reuse
            ' the same SendOrPostCallback. It points at OnAddressDeleteOperationCompleted, which
            ' is where every asynchronous result re-enters this class.
            If (Me.AddressDeleteOperationCompleted Is Nothing) Then
                Me.AddressDeleteOperationCompleted = AddressOf Me.OnAddressDeleteOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the library calls the cached
            ' delegate through the synchronization context captured at this call, so a UI caller
            ' gets the event on its own thread. userState travels untouched to that event.
            Me.InvokeAsync("AddressDelete", New Object() {addressID, employeeID, strDealerCode}, Me.AddressDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished AddressDeleteAsync call, whether it succeeded, failed or was
        ''' cancelled. arg is typed Object only because the SendOrPostCallback signature demands it.
        ''' </summary>
        Private Sub OnAddressDeleteOperationCompleted(ByVal arg As Object)
            ' AddressDeleteCompletedEvent is the backing delegate VB keeps for the
            ' AddressDeleteCompleted event. With no subscriber, the handler returns without
            ' casting or building event args, and the reply is dropped.
            If (Not (Me.AddressDeleteCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds;
                ' that object carries Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed on unchanged, so subscribers should check Error and
                ' Cancelled before they read any result.
                RaiseEvent AddressDeleteCompleted(Me, New AddressDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressSaveWithOut", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressSaveWithOut(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the whole DataSet as XML in the request body, alongside the dealer code. The
            ' returned DataSet is built from the reply, so anything the service changed shows up
            ' there and not in ds.
            Dim results() As Object = Me.Invoke("AddressSaveWithOut", New Object() {ds, strDealerCode})
            ' Same unpacking as the Boolean case, but cast to DataSet. If the reply carries no
            ' DataSet, results(0) is Nothing and CType returns Nothing, so callers should test for
            ' it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddressSaveWithOutAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Two-argument form, which passes Nothing as the user state.
            Me.AddressSaveWithOutAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddressSaveWithOutAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy caching as the delete operation, but in this operation's own field, so the
            ' two operations never share a completion handler.
            If (Me.AddressSaveWithOutOperationCompleted Is Nothing) Then
                Me.AddressSaveWithOutOperationCompleted = AddressOf Me.OnAddressSaveWithOutOperationCompleted
            End If
            ' The array here must match the one in AddressSaveWithOut, because both feed the same
            ' server operation name; a mismatch would make the asynchronous form send a different
            ' request than the blocking form.
            Me.InvokeAsync("AddressSaveWithOut", New Object() {ds, strDealerCode}, Me.AddressSaveWithOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the delete handler but raises AddressSaveWithOutCompleted, whose reply is a
        ''' DataSet rather than a Boolean.
        ''' </summary>
        Private Sub OnAddressSaveWithOutOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args are built and the result is discarded.
            If (Not (Me.AddressSaveWithOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState here is whatever the three-argument overload received, or Nothing when
                ' the call came through the two-argument form.
                RaiseEvent AddressSaveWithOutCompleted(Me, New AddressSaveWithOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressTypeList(ByVal AddressTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' AddressTypeID is sent as an Integer element exactly as given. Nothing here checks
            ' its range or treats zero specially; the service decides how the value filters the
            ' list.
            Dim results() As Object = Me.Invoke("AddressTypeList", New Object() {AddressTypeID, strDealerCode})
            ' Cast of the deserialized reply to DataSet, which is Nothing if the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddressTypeListAsync(ByVal AddressTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.AddressTypeListAsync(AddressTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddressTypeListAsync(ByVal AddressTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Cached once, then reused by every later AddressTypeListAsync call on this instance.
            If (Me.AddressTypeListOperationCompleted Is Nothing) Then
                Me.AddressTypeListOperationCompleted = AddressOf Me.OnAddressTypeListOperationCompleted
            End If
            ' Argument order matches the blocking AddressTypeList: the ID first, then the dealer
            ' code.
            Me.InvokeAsync("AddressTypeList", New Object() {AddressTypeID, strDealerCode}, Me.AddressTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddressTypeListOperationCompleted(ByVal arg As Object)
            ' Skips all work when AddressTypeListCompleted has no handlers.
            If (Not (Me.AddressTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four library values in AddressTypeListCompletedEventArgs and raises
                ' the event with this proxy as sender.
                RaiseEvent AddressTypeListCompleted(Me, New AddressTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressTypeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressTypeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same DataSet-in, DataSet-out shape as AddressSaveWithOut, but under its own
            ' operation name. Swapping the two name strings would send the data to the other
            ' server operation without any compile error.
            Dim results() As Object = Me.Invoke("AddressTypeSave", New Object() {ds, strDealerCode})
            ' The returned DataSet comes from the reply, not from ds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddressTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.AddressTypeSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddressTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of this operation's completion delegate, kept for reuse.
            If (Me.AddressTypeSaveOperationCompleted Is Nothing) Then
                Me.AddressTypeSaveOperationCompleted = AddressOf Me.OnAddressTypeSaveOperationCompleted
            End If
            ' The name string and the array mirror the blocking AddressTypeSave exactly.
            Me.InvokeAsync("AddressTypeSave", New Object() {ds, strDealerCode}, Me.AddressTypeSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddressTypeSaveOperationCompleted(ByVal arg As Object)
            ' Returns early when nobody listens to AddressTypeSaveCompleted.
            If (Not (Me.AddressTypeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach the subscriber unchanged; a failed save shows up here,
                ' not as an exception from AddressTypeSaveAsync.
                RaiseEvent AddressTypeSaveCompleted(Me, New AddressTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerReturnPolicyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerReturnPolicyList(ByVal CustomerReturnPolicyID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two-element request: CustomerReturnPolicyID, then the dealer code. Both the value
            ' and its meaning are left to the service.
            Dim results() As Object = Me.Invoke("CustomerReturnPolicyList", New Object() {CustomerReturnPolicyID, strDealerCode})
            ' Cast of results(0) to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerReturnPolicyListAsync(ByVal CustomerReturnPolicyID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.CustomerReturnPolicyListAsync(CustomerReturnPolicyID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerReturnPolicyListAsync(ByVal CustomerReturnPolicyID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the callback on the first asynchronous call only.
            If (Me.CustomerReturnPolicyListOperationCompleted Is Nothing) Then
                Me.CustomerReturnPolicyListOperationCompleted = AddressOf Me.OnCustomerReturnPolicyListOperationCompleted
            End If
            ' Same name string and argument order as the blocking CustomerReturnPolicyList.
            Me.InvokeAsync("CustomerReturnPolicyList", New Object() {CustomerReturnPolicyID, strDealerCode}, Me.CustomerReturnPolicyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerReturnPolicyListOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args are created.
            If (Not (Me.CustomerReturnPolicyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, the error, the cancelled flag and the user state through in
                ' that order.
                RaiseEvent CustomerReturnPolicyListCompleted(Me, New CustomerReturnPolicyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerReturnPolicyUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerReturnPolicyUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the DataSet and dealer code; the DataSet that comes back is the service's
            ' reply and replaces nothing in ds on its own.
            Dim results() As Object = Me.Invoke("CustomerReturnPolicyUpdate", New Object() {ds, strDealerCode})
            ' Nothing here checks the returned DataSet before it is given to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerReturnPolicyUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.CustomerReturnPolicyUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerReturnPolicyUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own cached delegate, so this field is independent of the list
            ' operation's.
            If (Me.CustomerReturnPolicyUpdateOperationCompleted Is Nothing) Then
                Me.CustomerReturnPolicyUpdateOperationCompleted = AddressOf Me.OnCustomerReturnPolicyUpdateOperationCompleted
            End If
            ' Same arguments as the blocking CustomerReturnPolicyUpdate, in the same order.
            Me.InvokeAsync("CustomerReturnPolicyUpdate", New Object() {ds, strDealerCode}, Me.CustomerReturnPolicyUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerReturnPolicyUpdateOperationCompleted(ByVal arg As Object)
            ' Early exit when CustomerReturnPolicyUpdateCompleted has no handlers.
            If (Not (Me.CustomerReturnPolicyUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when CustomerReturnPolicyUpdateAsync was called.
                RaiseEvent CustomerReturnPolicyUpdateCompleted(Me, New CustomerReturnPolicyUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationListByID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkstationListByID(ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same lookup shape as WorkstationList below, but keyed by an Integer ID rather than a
            ' string.
            Dim results() As Object = Me.Invoke("WorkstationListByID", New Object() {WorkstationID, strDealerCode})
            ' DataSet cast of the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkstationListByIDAsync(ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.WorkstationListByIDAsync(WorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkstationListByIDAsync(ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time creation of the WorkstationListByID callback.
            If (Me.WorkstationListByIDOperationCompleted Is Nothing) Then
                Me.WorkstationListByIDOperationCompleted = AddressOf Me.OnWorkstationListByIDOperationCompleted
            End If
            ' The name string must stay "WorkstationListByID", the name of the blocking method
            ' Invoke and InvokeAsync both resolve.
            Me.InvokeAsync("WorkstationListByID", New Object() {WorkstationID, strDealerCode}, Me.WorkstationListByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkstationListByIDOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.WorkstationListByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the library's four completion values straight through.
                RaiseEvent WorkstationListByIDCompleted(Me, New WorkstationListByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkstationList(ByVal MACAddress As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' MACAddress is sent as a string, so its separators and letter case reach the service
            ' exactly as given; nothing here normalizes them.
            Dim results() As Object = Me.Invoke("WorkstationList", New Object() {MACAddress, strDealerCode})
            ' Returns the reply DataSet, or Nothing if the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkstationListAsync(ByVal MACAddress As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.WorkstationListAsync(MACAddress, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkstationListAsync(ByVal MACAddress As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Cached on first use and reused afterwards.
            If (Me.WorkstationListOperationCompleted Is Nothing) Then
                Me.WorkstationListOperationCompleted = AddressOf Me.OnWorkstationListOperationCompleted
            End If
            ' Arguments keep the order MACAddress, then dealer code.
            Me.InvokeAsync("WorkstationList", New Object() {MACAddress, strDealerCode}, Me.WorkstationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkstationListOperationCompleted(ByVal arg As Object)
            ' Early return when WorkstationListCompleted has no handlers.
            If (Not (Me.WorkstationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a caller match this reply to the call that started it.
                RaiseEvent WorkstationListCompleted(Me, New WorkstationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationListBySite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkstationListBySite(ByVal SiteID As Integer, ByVal IsWEB As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three arguments in order: SiteID, the IsWEB flag and the dealer code. The Boolean is
            ' written as an XML schema boolean, so True goes out as true.
            Dim results() As Object = Me.Invoke("WorkstationListBySite", New Object() {SiteID, IsWEB, strDealerCode})
            ' DataSet cast of the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkstationListBySiteAsync(ByVal SiteID As Integer, ByVal IsWEB As Boolean, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.WorkstationListBySiteAsync(SiteID, IsWEB, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkstationListBySiteAsync(ByVal SiteID As Integer, ByVal IsWEB As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the WorkstationListBySite callback.
            If (Me.WorkstationListBySiteOperationCompleted Is Nothing) Then
                Me.WorkstationListBySiteOperationCompleted = AddressOf Me.OnWorkstationListBySiteOperationCompleted
            End If
            ' The array must keep SiteID, IsWEB and strDealerCode in the same order as the
            ' blocking method's parameters.
            Me.InvokeAsync("WorkstationListBySite", New Object() {SiteID, IsWEB, strDealerCode}, Me.WorkstationListBySiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkstationListBySiteOperationCompleted(ByVal arg As Object)
            ' Skips work when nobody subscribes.
            If (Not (Me.WorkstationListBySiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the results, error, cancellation flag and user state
                ' unchanged.
                RaiseEvent WorkstationListBySiteCompleted(Me, New WorkstationListBySiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkstationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkstationSave(ByVal dsChanges As System.Data.DataSet, ByVal MACAddress As String, ByVal LogedInSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments in order: dsChanges, MACAddress, LogedInSiteID and strDealerCode. The
            ' compiler does not check an Object array against the signature, so a misordered array
            ' shows up only at run time, as a serialization failure or wrong values.
            Dim results() As Object = Me.Invoke("WorkstationSave", New Object() {dsChanges, MACAddress, LogedInSiteID, strDealerCode})
            ' The DataSet from the reply is returned; dsChanges itself is left as the caller
            ' passed it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkstationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal MACAddress As String, ByVal LogedInSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.WorkstationSaveAsync(dsChanges, MACAddress, LogedInSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkstationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal MACAddress As String, ByVal LogedInSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time creation of the WorkstationSave callback.
            If (Me.WorkstationSaveOperationCompleted Is Nothing) Then
                Me.WorkstationSaveOperationCompleted = AddressOf Me.OnWorkstationSaveOperationCompleted
            End If
            ' Same four arguments, in the same order, as the blocking WorkstationSave.
            Me.InvokeAsync("WorkstationSave", New Object() {dsChanges, MACAddress, LogedInSiteID, strDealerCode}, Me.WorkstationSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkstationSaveOperationCompleted(ByVal arg As Object)
            ' No event args are built without subscribers.
            If (Not (Me.WorkstationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should check Error before they trust the saved result.
                RaiseEvent WorkstationSaveCompleted(Me, New WorkstationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveWorkstation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveWorkstation(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the changes and the dealer code. Unlike WorkstationSave, it carries no
            ' MAC address or site, and it reaches a different server operation.
            Dim results() As Object = Me.Invoke("SaveWorkstation", New Object() {dsChanges, strDealerCode})
            ' Cast of results(0) to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveWorkstationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.SaveWorkstationAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveWorkstationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates and keeps the SaveWorkstation callback on the first asynchronous call.
            If (Me.SaveWorkstationOperationCompleted Is Nothing) Then
                Me.SaveWorkstationOperationCompleted = AddressOf Me.OnSaveWorkstationOperationCompleted
            End If
            ' The name string is "SaveWorkstation", not "WorkstationSave"; mixing the two would
            ' call the other operation.
            Me.InvokeAsync("SaveWorkstation", New Object() {dsChanges, strDealerCode}, Me.SaveWorkstationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveWorkstationOperationCompleted(ByVal arg As Object)
            ' Early exit when SaveWorkstationCompleted has no handlers.
            If (Not (Me.SaveWorkstationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender.
                RaiseEvent SaveWorkstationCompleted(Me, New SaveWorkstationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkStationLabelPrinterSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkStationLabelPrinterSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two-argument DataSet save shape, aimed at the label printer operation.
            Dim results() As Object = Me.Invoke("WorkStationLabelPrinterSave", New Object() {dsChanges, strDealerCode})
            ' Returns the reply DataSet, or Nothing if the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkStationLabelPrinterSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.WorkStationLabelPrinterSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkStationLabelPrinterSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily cached completion delegate for this operation.
            If (Me.WorkStationLabelPrinterSaveOperationCompleted Is Nothing) Then
                Me.WorkStationLabelPrinterSaveOperationCompleted = AddressOf Me.OnWorkStationLabelPrinterSaveOperationCompleted
            End If
            ' The argument array mirrors the blocking WorkStationLabelPrinterSave.
            Me.InvokeAsync("WorkStationLabelPrinterSave", New Object() {dsChanges, strDealerCode}, Me.WorkStationLabelPrinterSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkStationLabelPrinterSaveOperationCompleted(ByVal arg As Object)
            ' Does nothing when there are no subscribers.
            If (Not (Me.WorkStationLabelPrinterSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion values pass through unchanged.
                RaiseEvent WorkStationLabelPrinterSaveCompleted(Me, New WorkStationLabelPrinterSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkStationLabelPrinterList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkStationLabelPrinterList(ByVal WorkstationLabelPrinterID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends two Integers, WorkstationLabelPrinterID then WorkstationID, before the dealer
            ' code. Both are Integers, so swapping them still compiles and serializes, and the
            ' request silently asks for the wrong thing.
            Dim results() As Object = Me.Invoke("WorkStationLabelPrinterList", New Object() {WorkstationLabelPrinterID, WorkstationID, strDealerCode})
            ' DataSet cast of the first result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WorkStationLabelPrinterListAsync(ByVal WorkstationLabelPrinterID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.WorkStationLabelPrinterListAsync(WorkstationLabelPrinterID, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WorkStationLabelPrinterListAsync(ByVal WorkstationLabelPrinterID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created once and reused on later calls.
            If (Me.WorkStationLabelPrinterListOperationCompleted Is Nothing) Then
                Me.WorkStationLabelPrinterListOperationCompleted = AddressOf Me.OnWorkStationLabelPrinterListOperationCompleted
            End If
            ' The two IDs stay in the same order as in the blocking method.
            Me.InvokeAsync("WorkStationLabelPrinterList", New Object() {WorkstationLabelPrinterID, WorkstationID, strDealerCode}, Me.WorkStationLabelPrinterListOperationCompleted, userState)
        End Sub
        
        Private Sub OnWorkStationLabelPrinterListOperationCompleted(ByVal arg As Object)
            ' Skips work when WorkStationLabelPrinterListCompleted has no handlers.
            If (Not (Me.WorkStationLabelPrinterListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries this proxy as sender, plus the four library values.
                RaiseEvent WorkStationLabelPrinterListCompleted(Me, New WorkStationLabelPrinterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManufacturerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManufacturerList(ByVal iManufacturerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This call blocks the calling thread for the whole round trip, so on a UI thread the
            ' window stops responding until the reply or a fault arrives.
            Dim results() As Object = Me.Invoke("ManufacturerList", New Object() {iManufacturerID, strDealerCode})
            ' Cast of results(0) to DataSet, which is Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
