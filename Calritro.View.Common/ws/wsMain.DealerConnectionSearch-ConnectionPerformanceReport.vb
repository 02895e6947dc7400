' Calls a remote SOAP service to search dealer connections, list connection commissions, read
' connection detail, save and reconnect connections, run a commission calculation and fetch
' several reports, getting back DataSets, an Integer or a Boolean. Each operation has a blocking
' function that passes its arguments in parameter order to the base Invoke and casts the first
' result. It also has two Async subs: the short one forwards with a Nothing user state, and the
' long one caches a completion delegate in a class member on first use and hands the same argument
' array to InvokeAsync. When a call ends, the matching On...OperationCompleted handler wraps the
' base completion data in a per-operation argument object and raises that operation's Completed
' event.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function DealerConnectionSearch(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the method definition by this name string, so the string must stay
            ' equal to the function's own name. The array elements are written as child elements
            ' of the wrapped request, named after this function's parameters, so renaming a
            ' parameter changes what the server receives. Because of the SoapHeader attribute, the
            ' value held in cCalritroAuthenticationValue goes out as a SOAP header with this
            ' request. Date parameters are value types, so a caller passing Nothing sends
            ' #1/1/0001#, not an empty value.
            Dim results() As Object = Me.Invoke("DealerConnectionSearch", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, bOnlyDespatchedConnection, strDealerCode})
            ' The return value is element 0 of the results array. A SOAP fault or transport
            ' failure throws out of Invoke before this line runs. If the reply holds no DataSet,
            ' the cast gives Nothing, so callers must test for it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionSearchAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String)
            ' With Nothing as userState, a completion handler cannot tell this search from other
            ' pending ones. Use the longer overload when several searches may overlap.
            Me.DealerConnectionSearchAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, bOnlyDespatchedConnection, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionSearchAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and kept in a class member, so later
            ' async searches reuse it instead of creating a new one each time.
            If (Me.DealerConnectionSearchOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions always come back to the handler
                ' of the proxy that started the call.
                Me.DealerConnectionSearchOperationCompleted = AddressOf Me.OnDealerConnectionSearchOperationCompleted
            End If
            ' InvokeAsync returns at once. Its array must match the one in DealerConnectionSearch
            ' element for element, because both are serialized against that same method definition
            ' and its header attribute. The completion is posted to the synchronization context
            ' that was current when the call started, such as a UI thread, and userState comes
            ' back unchanged in the event arguments.
            Me.InvokeAsync("DealerConnectionSearch", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, bOnlyDespatchedConnection, strDealerCode}, Me.DealerConnectionSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because the cached delegate has the SendOrPostCallback shape. The base
        ''' class passes its completion data in through this parameter.
        ''' </summary>
        Private Sub OnDealerConnectionSearchOperationCompleted(ByVal arg As Object)
            ' DealerConnectionSearchCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event. Testing it first skips building an argument object when no
            ' handler is attached.
            If (Not (Me.DealerConnectionSearchCompletedEvent) Is Nothing) Then
                ' This cast holds for calls started through InvokeAsync, which hands back
                ' completion data of this type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight through. A failed call
                ' shows up as a non-null Error here rather than as an exception on this thread, so
                ' handlers must check it before using the data.
                RaiseEvent DealerConnectionSearchCompleted(Me, New DealerConnectionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionComponentCommissionList(ByVal ConnectionID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Unlike DealerConnectionSearch and ListConnectionDetail, this request has no
            ' SoapHeader attribute, so no cCalritroAuthenticationValue header goes with it. The
            ' array order ConnectionID, DealerCode must match the parameter list.
            Dim results() As Object = Me.Invoke("ConnectionComponentCommissionList", New Object() {ConnectionID, DealerCode})
            ' The cast gives Nothing when the reply has no DataSet, and it raises no error in that
            ' case.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionComponentCommissionListAsync(ByVal ConnectionID As Integer, ByVal DealerCode As String)
            ' Forwards with Nothing as the state, so overlapping commission list requests cannot
            ' be told apart in the event.
            Me.ConnectionComponentCommissionListAsync(ConnectionID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionComponentCommissionListAsync(ByVal ConnectionID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Only the first async call on this instance creates the delegate. Every later call
            ' reuses the same one.
            If (Me.ConnectionComponentCommissionListOperationCompleted Is Nothing) Then
                Me.ConnectionComponentCommissionListOperationCompleted = AddressOf Me.OnConnectionComponentCommissionListOperationCompleted
            End If
            ' The array order ConnectionID, DealerCode must match the parameter list of
            ' ConnectionComponentCommissionList, just as in the blocking form.
            Me.InvokeAsync("ConnectionComponentCommissionList", New Object() {ConnectionID, DealerCode}, Me.ConnectionComponentCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionComponentCommissionListOperationCompleted(ByVal arg As Object)
            ' Without this test, RaiseEvent would still do nothing with no handlers attached, but
            ' the argument object would be built for no use.
            If (Not (Me.ConnectionComponentCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must check Error and Cancelled before it reads the DataSet from the
                ' event arguments.
                RaiseEvent ConnectionComponentCommissionListCompleted(Me, New ConnectionComponentCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentCommissionListForCompon"& _ 
            "ent", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionComponentCommissionListForComponent(ByVal ConnectionComponentID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' The action string on the attribute is two literals joined by & and a line
            ' continuation. That is only a line wrap, and the joined text must still equal the
            ' server's action. Here the key is a ConnectionComponentID, not the ConnectionID used
            ' by ConnectionComponentCommissionList.
            Dim results() As Object = Me.Invoke("ConnectionComponentCommissionListForComponent", New Object() {ConnectionComponentID, DealerCode})
            ' Element 0 is the only result, because this function has no ByRef parameters.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionComponentCommissionListForComponentAsync(ByVal ConnectionComponentID As Integer, ByVal DealerCode As String)
            ' Uses the three-argument overload below with Nothing as the user state.
            Me.ConnectionComponentCommissionListForComponentAsync(ConnectionComponentID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionComponentCommissionListForComponentAsync(ByVal ConnectionComponentID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.ConnectionComponentCommissionListForComponentOperationCompleted Is Nothing) Then
                ' Caches the handler in a class member shared by all async calls of this operation
                ' on this proxy.
                Me.ConnectionComponentCommissionListForComponentOperationCompleted = AddressOf Me.OnConnectionComponentCommissionListForComponentOperationCompleted
            End If
            ' The array must list ConnectionComponentID first and DealerCode second, because the
            ' values are matched to parameters by position.
            Me.InvokeAsync("ConnectionComponentCommissionListForComponent", New Object() {ConnectionComponentID, DealerCode}, Me.ConnectionComponentCommissionListForComponentOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionComponentCommissionListForComponentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionComponentCommissionListForComponentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when the call started. Results is the raw array,
                ' and its element 0 holds the DataSet.
                RaiseEvent ConnectionComponentCommissionListForComponentCompleted(Me, New ConnectionComponentCommissionListForComponentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListConnectionDetail(ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This call carries the header held in cCalritroAuthenticationValue, because of the
            ' SoapHeader attribute above. Set that member before calling. The same header
            ' attribute goes on this method for both the synchronous and asynchronous forms,
            ' because both go through the same method definition.
            Dim results() As Object = Me.Invoke("ListConnectionDetail", New Object() {ConnectionID, strDealerCode})
            ' Returns Nothing if the reply has no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListConnectionDetailAsync(ByVal ConnectionID As Integer, ByVal strDealerCode As String)
            ' The short form passes Nothing as userState. Give each pending call a distinct state
            ' object if the handler must match replies to requests.
            Me.ListConnectionDetailAsync(ConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListConnectionDetailAsync(ByVal ConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListConnectionDetailOperationCompleted Is Nothing) Then
                Me.ListConnectionDetailOperationCompleted = AddressOf Me.OnListConnectionDetailOperationCompleted
            End If
            ' The header member is read when the request is sent, so changing
            ' cCalritroAuthenticationValue after this line may not affect a call already under
            ' way.
            Me.InvokeAsync("ListConnectionDetail", New Object() {ConnectionID, strDealerCode}, Me.ListConnectionDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnListConnectionDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListConnectionDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Both the results and any Error go to the handler, and nothing is thrown on this
                ' path.
                RaiseEvent ListConnectionDetailCompleted(Me, New ListConnectionDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveConnectionOnly", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveConnectionOnly(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' ds is serialized into the request as XML. The returned DataSet is a separate object
            ' deserialized from the reply, so read any server-side changes from the return value,
            ' not from ds.
            Dim results() As Object = Me.Invoke("SaveConnectionOnly", New Object() {ds, strDealerCode})
            ' Cast of element 0 to DataSet. A reply with no DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveConnectionOnlyAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Sends ds with a Nothing user state. The caller should not change ds until the call
            ' has taken its copy for sending.
            Me.SaveConnectionOnlyAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveConnectionOnlyAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveConnectionOnlyOperationCompleted Is Nothing) Then
                Me.SaveConnectionOnlyOperationCompleted = AddressOf Me.OnSaveConnectionOnlyOperationCompleted
            End If
            ' The array order ds, strDealerCode must match SaveConnectionOnly's parameters.
            Me.InvokeAsync("SaveConnectionOnly", New Object() {ds, strDealerCode}, Me.SaveConnectionOnlyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveConnectionOnlyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveConnectionOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the saved result through the event arguments built from
                ' Results.
                RaiseEvent SaveConnectionOnlyCompleted(Me, New SaveConnectionOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconnectConnection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconnectConnection(ByVal ConnectionID As Integer, ByVal ReconnectStatus As Integer, ByVal strDealerCode As String) As Integer
            ' The three values are sent in the order ConnectionID, ReconnectStatus, strDealerCode.
            ' Swapping the two integers in the array would still compile, but each value would
            ' then go out under the other parameter's element.
            Dim results() As Object = Me.Invoke("ReconnectConnection", New Object() {ConnectionID, ReconnectStatus, strDealerCode})
            ' Under Option Strict Off, CType converts the boxed reply. If element 0 were Nothing,
            ' the result would be 0, which looks the same as a real 0 reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconnectConnectionAsync(ByVal ConnectionID As Integer, ByVal ReconnectStatus As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state to the four-argument overload.
            Me.ReconnectConnectionAsync(ConnectionID, ReconnectStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReconnectConnectionAsync(ByVal ConnectionID As Integer, ByVal ReconnectStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconnectConnectionOperationCompleted Is Nothing) Then
                Me.ReconnectConnectionOperationCompleted = AddressOf Me.OnReconnectConnectionOperationCompleted
            End If
            ' The async path sends the same three values, in the same order, as
            ' ReconnectConnection.
            Me.InvokeAsync("ReconnectConnection", New Object() {ConnectionID, ReconnectStatus, strDealerCode}, Me.ReconnectConnectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconnectConnectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconnectConnectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply reaches the handler inside the Results array wrapped by the
                ' event argument object.
                RaiseEvent ReconnectConnectionCompleted(Me, New ReconnectConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallConnectionCommissionCalculation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallConnectionCommissionCalculation(ByVal CallingBy As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As Boolean
            ' Nine values in declaration order, with EffectiveDate eighth. Seven of them are
            ' Integer parameters, so a caller cannot send an empty value for them: leaving one
            ' unset sends 0.
            Dim results() As Object = Me.Invoke("CallConnectionCommissionCalculation", New Object() {CallingBy, SupplierID, CountryID, ProductCategoryID, ProductID, HandsetID, TariffID, EffectiveDate, strDealerCode})
            ' If element 0 were Nothing, CType would give False, which looks the same as a real
            ' False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallConnectionCommissionCalculationAsync(ByVal CallingBy As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            ' Passes Nothing as the state for the calculation request.
            Me.CallConnectionCommissionCalculationAsync(CallingBy, SupplierID, CountryID, ProductCategoryID, ProductID, HandsetID, TariffID, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallConnectionCommissionCalculationAsync(ByVal CallingBy As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallConnectionCommissionCalculationOperationCompleted Is Nothing) Then
                Me.CallConnectionCommissionCalculationOperationCompleted = AddressOf Me.OnCallConnectionCommissionCalculationOperationCompleted
            End If
            ' Must keep the same nine-value order as CallConnectionCommissionCalculation, because
            ' both are serialized against that method's parameters.
            Me.InvokeAsync("CallConnectionCommissionCalculation", New Object() {CallingBy, SupplierID, CountryID, ProductCategoryID, ProductID, HandsetID, TariffID, EffectiveDate, strDealerCode}, Me.CallConnectionCommissionCalculationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallConnectionCommissionCalculationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallConnectionCommissionCalculationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply travels to handlers inside Results, and failures travel inside
                ' Error.
                RaiseEvent CallConnectionCommissionCalculationCompleted(Me, New CallConnectionCommissionCalculationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PenetrationReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PenetrationReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal GroupingType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' DateFrom and DateTo are sent as given. This code does not check that the range is
            ' ordered, and it leaves the meaning of the GroupingType number to the server.
            Dim results() As Object = Me.Invoke("PenetrationReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, GroupingType, strDealerCode})
            ' Returns Nothing when no DataSet comes back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PenetrationReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal GroupingType As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload that takes userState, passing Nothing.
            Me.PenetrationReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, GroupingType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PenetrationReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal GroupingType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PenetrationReportOperationCompleted Is Nothing) Then
                Me.PenetrationReportOperationCompleted = AddressOf Me.OnPenetrationReportOperationCompleted
            End If
            ' The nine report values go in the same order as in PenetrationReport.
            Me.InvokeAsync("PenetrationReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, GroupingType, strDealerCode}, Me.PenetrationReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnPenetrationReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.PenetrationReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, carrying the report or the error.
                RaiseEvent PenetrationReportCompleted(Me, New PenetrationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProofApplicationPrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionProofApplicationPrintSelect(ByVal SaleOrderID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends SaleOrderID and ConnectionID together.
            ' ConnectionProofApplicationPrintSelectByDespatch below sends a DespatchID in the
            ' second position instead.
            Dim results() As Object = Me.Invoke("ConnectionProofApplicationPrintSelect", New Object() {SaleOrderID, ConnectionID, strDealerCode})
            ' Casts element 0 of the results. A reply with no DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionProofApplicationPrintSelectAsync(ByVal SaleOrderID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String)
            Me.ConnectionProofApplicationPrintSelectAsync(SaleOrderID, ConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionProofApplicationPrintSelectAsync(ByVal SaleOrderID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance and then reuses it.
            If (Me.ConnectionProofApplicationPrintSelectOperationCompleted Is Nothing) Then
                Me.ConnectionProofApplicationPrintSelectOperationCompleted = AddressOf Me.OnConnectionProofApplicationPrintSelectOperationCompleted
            End If
            ' The array order SaleOrderID, ConnectionID, strDealerCode must match the blocking
            ' function.
            Me.InvokeAsync("ConnectionProofApplicationPrintSelect", New Object() {SaleOrderID, ConnectionID, strDealerCode}, Me.ConnectionProofApplicationPrintSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionProofApplicationPrintSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionProofApplicationPrintSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get Results, Error, Cancelled and UserState exactly as the base class
                ' reported them.
                RaiseEvent ConnectionProofApplicationPrintSelectCompleted(Me, New ConnectionProofApplicationPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProofApplicationPrintSelectByDes"& _ 
            "patch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionProofApplicationPrintSelectByDespatch(ByVal SaleOrderID As Integer, ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This action string is also joined from two literals, and its full text must match
            ' the server. The second value is a DespatchID, so passing a ConnectionID here would
            ' select by the wrong key.
            Dim results() As Object = Me.Invoke("ConnectionProofApplicationPrintSelectByDespatch", New Object() {SaleOrderID, DespatchID, strDealerCode})
            ' Element 0 is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionProofApplicationPrintSelectByDespatchAsync(ByVal SaleOrderID As Integer, ByVal DespatchID As Integer, ByVal strDealerCode As String)
            ' Uses a Nothing user state.
            Me.ConnectionProofApplicationPrintSelectByDespatchAsync(SaleOrderID, DespatchID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionProofApplicationPrintSelectByDespatchAsync(ByVal SaleOrderID As Integer, ByVal DespatchID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionProofApplicationPrintSelectByDespatchOperationCompleted Is Nothing) Then
                Me.ConnectionProofApplicationPrintSelectByDespatchOperationCompleted = AddressOf Me.OnConnectionProofApplicationPrintSelectByDespatchOperationCompleted
            End If
            ' The array order SaleOrderID, DespatchID, strDealerCode must match the parameters of
            ' ConnectionProofApplicationPrintSelectByDespatch.
            Me.InvokeAsync("ConnectionProofApplicationPrintSelectByDespatch", New Object() {SaleOrderID, DespatchID, strDealerCode}, Me.ConnectionProofApplicationPrintSelectByDespatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionProofApplicationPrintSelectByDespatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionProofApplicationPrintSelectByDespatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion data in this operation's own argument type before
                ' raising the event.
                RaiseEvent ConnectionProofApplicationPrintSelectByDespatchCompleted(Me, New ConnectionProofApplicationPrintSelectByDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionPerformanceReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionPerformanceReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ReportOption As Integer, ByVal BreakdownType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten values in declaration order, where ReportOption is eighth and BreakdownType
            ' ninth. Swapping them in the array would still compile, but each number would then go
            ' out under the other parameter's element.
            Dim results() As Object = Me.Invoke("ConnectionPerformanceReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ReportOption, BreakdownType, strDealerCode})
            ' Returns the report DataSet, or Nothing if the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionPerformanceReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ReportOption As Integer, ByVal BreakdownType As Integer, ByVal strDealerCode As String)
            ' Sends all ten report values with Nothing as the user state.
            Me.ConnectionPerformanceReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ReportOption, BreakdownType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionPerformanceReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ReportOption As Integer, ByVal BreakdownType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets the completion delegate only if no earlier async report call on this proxy has
            ' already set it.
            If (Me.ConnectionPerformanceReportOperationCompleted Is Nothing) Then
                Me.ConnectionPerformanceReportOperationCompleted = AddressOf Me.OnConnectionPerformanceReportOperationCompleted
            End If
            ' Uses the same ten-value array as ConnectionPerformanceReport, and completion runs
            ' through the delegate cached in ConnectionPerformanceReportOperationCompleted.
            Me.InvokeAsync("ConnectionPerformanceReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ReportOption, BreakdownType, strDealerCode}, Me.ConnectionPerformanceReportOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
