' Calls a remote SOAP web service over HTTP for schedule, store, insurance, supplier-code and
' proof lookups, plus one DataSet save, as members of the wsMain client class. Every operation
' follows the same pattern. A blocking function packs its arguments into an Object array, passes
' it to Invoke under the operation's name and casts the first returned value. An Async overload
' lazily stores a completion delegate in a per-operation field and hands it to InvokeAsync, and a
' private completion handler turns the framework's argument object into a typed event. The
' delegate fields and event handlers are shared by every call on the same instance, so overlapping
' calls are told apart only by their userState.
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
        ''' Completion callback for the store-list call. When a handler is attached to
        ''' EBusinessProcessStoreListCompleted, it unpacks the framework argument and raises the
        ''' typed event; with no handler attached, the result and any error from the call are
        ''' dropped without notice.
        ''' </summary>
        Private Sub OnEBusinessProcessStoreListOperationCompleted(ByVal arg As Object)
            ' EBusinessProcessStoreListCompletedEvent is the hidden delegate field VB keeps for
            ' the event; testing it for Nothing skips the cast and the event-args allocation when
            ' nobody listens.
            If (Not (Me.EBusinessProcessStoreListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object; this
                ' cast recovers the Results array, Error, Cancelled flag and the caller's
                ' UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries what the blocking Invoke would have thrown, so handlers should
                ' check Error and Cancelled before trusting anything built from Results.
                RaiseEvent EBusinessProcessStoreListCompleted(Me, New EBusinessProcessStoreListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EbusinessScheduleTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EbusinessScheduleTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this attributed method by the name string, serialises the array
            ' entries in parameter order as children of the wrapped request element, and blocks
            ' until the reply arrives. If the string and the function name drift apart, the call
            ' fails. A SOAP fault surfaces here as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("EbusinessScheduleTypeList", New Object() {strDealerCode})
            ' results(0) is the single return value; if the service sends no DataSet element, this
            ' yields Nothing, which callers must allow for.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EbusinessScheduleTypeListAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing user state, so completions started through this overload
            ' cannot be matched to their requests by UserState when several run at once.
            Me.EbusinessScheduleTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EbusinessScheduleTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and then reused by each
            ' later call on this instance, rather than allocating one per request.
            If (Me.EbusinessScheduleTypeListOperationCompleted Is Nothing) Then
                Me.EbusinessScheduleTypeListOperationCompleted = AddressOf Me.OnEbusinessScheduleTypeListOperationCompleted
            End If
            ' Returns immediately; the request runs in the background, and userState is passed
            ' through untouched so it reappears in the completed event's arguments.
            Me.InvokeAsync("EbusinessScheduleTypeList", New Object() {strDealerCode}, Me.EbusinessScheduleTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background EbusinessScheduleTypeList call ends. Because InvokeAsync posts
        ''' completion through the synchronization context captured when the call began, handlers in
        ''' a UI application run on the thread that started the call.
        ''' </summary>
        Private Sub OnEbusinessScheduleTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EbusinessScheduleTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the call was stopped through CancelAsync with this call's
                ' userState; in that case Results should not be read.
                RaiseEvent EbusinessScheduleTypeListCompleted(Me, New EbusinessScheduleTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EbusinessProcessScheduleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EbusinessProcessScheduleList(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order in the array must follow the parameter list: the integer first, then the
            ' dealer code. The integer is boxed because the array is typed Object.
            Dim results() As Object = Me.Invoke("EbusinessProcessScheduleList", New Object() {iEbusinessProcess, strDealerCode})
            ' Same cast as the other list calls: an absent DataSet element in the reply gives
            ' Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EbusinessProcessScheduleListAsync(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as the third argument, the user state.
            Me.EbusinessProcessScheduleListAsync(iEbusinessProcess, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EbusinessProcessScheduleListAsync(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First use creates the delegate; later calls, including overlapping ones, share it,
            ' so the completion handler cannot rely on per-call state except through userState.
            If (Me.EbusinessProcessScheduleListOperationCompleted Is Nothing) Then
                Me.EbusinessProcessScheduleListOperationCompleted = AddressOf Me.OnEbusinessProcessScheduleListOperationCompleted
            End If
            ' For example, passing 3 and a dealer code sends the array {3, dealer code} as the two
            ' wrapped request children, in that order.
            Me.InvokeAsync("EbusinessProcessScheduleList", New Object() {iEbusinessProcess, strDealerCode}, Me.EbusinessProcessScheduleListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the schedule-list callback to its public event; nothing is raised when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnEbusinessProcessScheduleListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EbusinessProcessScheduleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array; handlers read the DataSet through
                ' them after checking Error.
                RaiseEvent EbusinessProcessScheduleListCompleted(Me, New EbusinessProcessScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EbusinessProcessScheduleTimeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EbusinessProcessScheduleTimeList(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same two inputs as EbusinessProcessScheduleList but names a separate
            ' remote operation; the name string here and the action in the attribute above must
            ' both refer to this operation.
            Dim results() As Object = Me.Invoke("EbusinessProcessScheduleTimeList", New Object() {iEbusinessProcess, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EbusinessProcessScheduleTimeListAsync(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String)
            ' Forwards with no user state.
            Me.EbusinessProcessScheduleTimeListAsync(iEbusinessProcess, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EbusinessProcessScheduleTimeListAsync(ByVal iEbusinessProcess As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the time-list completion handler once per instance.
            If (Me.EbusinessProcessScheduleTimeListOperationCompleted Is Nothing) Then
                Me.EbusinessProcessScheduleTimeListOperationCompleted = AddressOf Me.OnEbusinessProcessScheduleTimeListOperationCompleted
            End If
            ' The reply arrives later through the delegate, never as a return value from this Sub.
            Me.InvokeAsync("EbusinessProcessScheduleTimeList", New Object() {iEbusinessProcess, strDealerCode}, Me.EbusinessProcessScheduleTimeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the framework argument into
        ''' EbusinessProcessScheduleTimeListCompletedEventArgs when a listener exists.
        ''' </summary>
        Private Sub OnEbusinessProcessScheduleTimeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EbusinessProcessScheduleTimeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged from the
                ' framework argument.
                RaiseEvent EbusinessProcessScheduleTimeListCompleted(Me, New EbusinessProcessScheduleTimeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveEBusinessProcess", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveEBusinessProcess(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' DSChanges is serialised to XML for the request. The DataSet returned is rebuilt from
            ' the response and is a different object from DSChanges, so callers that want the
            ' service's saved state must use the return value instead of the DataSet they passed
            ' in.
            Dim results() As Object = Me.Invoke("SaveEBusinessProcess", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveEBusinessProcessAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Save without a user state; with several saves in flight, their completions cannot be
            ' told apart.
            Me.SaveEBusinessProcessAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveEBusinessProcessAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reuses one delegate for every background save on this instance.
            If (Me.SaveEBusinessProcessOperationCompleted Is Nothing) Then
                Me.SaveEBusinessProcessOperationCompleted = AddressOf Me.OnSaveEBusinessProcessOperationCompleted
            End If
            ' Until SaveEBusinessProcessCompleted fires, the outcome is unknown; a failed save
            ' shows up only in the event's Error, and is lost if no handler is attached.
            Me.InvokeAsync("SaveEBusinessProcess", New Object() {DSChanges, strDealerCode}, Me.SaveEBusinessProcessOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the background save; it raises SaveEBusinessProcessCompleted only when a
        ''' handler is present.
        ''' </summary>
        Private Sub OnSaveEBusinessProcessOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveEBusinessProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned DataSet, if any, is inside Results; Error holds a fault the
                ' blocking SaveEBusinessProcess would have thrown.
                RaiseEvent SaveEBusinessProcessCompleted(Me, New SaveEBusinessProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceSearch(ByVal ID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal InSuranceStarusID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values are sent in declaration order, with FromDate and ToDate serialised as
            ' dateTime values. Nothing here checks that FromDate precedes ToDate; how the IDs and
            ' dates filter rows is up to the service.
            Dim results() As Object = Me.Invoke("InsuranceSearch", New Object() {ID, FromDate, ToDate, InSuranceStarusID, SupplierID, strDealerCode})
            ' The search result is cast to DataSet; no matching rows and no DataSet element are
            ' different cases, with the latter giving Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceSearchAsync(ByVal ID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal InSuranceStarusID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            ' Appends Nothing as the seventh argument, the user state.
            Me.InsuranceSearchAsync(ID, FromDate, ToDate, InSuranceStarusID, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceSearchAsync(ByVal ID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal InSuranceStarusID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the InsuranceSearch callback only once.
            If (Me.InsuranceSearchOperationCompleted Is Nothing) Then
                Me.InsuranceSearchOperationCompleted = AddressOf Me.OnInsuranceSearchOperationCompleted
            End If
            ' The array mirrors the blocking call's array exactly; adding a parameter means
            ' updating both arrays in the same order.
            Me.InvokeAsync("InsuranceSearch", New Object() {ID, FromDate, ToDate, InSuranceStarusID, SupplierID, strDealerCode}, Me.InsuranceSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the search completion into InsuranceSearchCompleted when it has subscribers.
        ''' </summary>
        Private Sub OnInsuranceSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsuranceSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled should be checked before the result is read from these args.
                RaiseEvent InsuranceSearchCompleted(Me, New InsuranceSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the integer ID and dealer code, then casts the single reply value to DataSet.
            Dim results() As Object = Me.Invoke("InsuranceList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            ' Convenience overload: no user state.
            Me.InsuranceListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate for InsuranceList completion, built on first use.
            If (Me.InsuranceListOperationCompleted Is Nothing) Then
                Me.InsuranceListOperationCompleted = AddressOf Me.OnInsuranceListOperationCompleted
            End If
            ' Starts the background request; the result is delivered only via
            ' InsuranceListCompleted.
            Me.InvokeAsync("InsuranceList", New Object() {iID, strDealerCode}, Me.InsuranceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InsuranceListCompleted with the framework's results when a handler is attached.
        ''' </summary>
        Private Sub OnInsuranceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsuranceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsuranceListCompleted(Me, New InsuranceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceApplicationPrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceApplicationPrintSelect(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SaleOrderID goes first and the dealer code second; the reply is expected as a
            ' DataSet.
            Dim results() As Object = Me.Invoke("InsuranceApplicationPrintSelect", New Object() {SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceApplicationPrintSelectAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing for userState.
            Me.InsuranceApplicationPrintSelectAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceApplicationPrintSelectAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One shared delegate serves every print-select call on this instance.
            If (Me.InsuranceApplicationPrintSelectOperationCompleted Is Nothing) Then
                Me.InsuranceApplicationPrintSelectOperationCompleted = AddressOf Me.OnInsuranceApplicationPrintSelectOperationCompleted
            End If
            ' Returns before the service responds; read the result in
            ' InsuranceApplicationPrintSelectCompleted.
            Me.InvokeAsync("InsuranceApplicationPrintSelect", New Object() {SaleOrderID, strDealerCode}, Me.InsuranceApplicationPrintSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips all work when no handler is attached to InsuranceApplicationPrintSelectCompleted.
        ''' </summary>
        Private Sub OnInsuranceApplicationPrintSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsuranceApplicationPrintSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results from the framework flow unchanged into the typed args.
                RaiseEvent InsuranceApplicationPrintSelectCompleted(Me, New InsuranceApplicationPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSupplierProductCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSupplierProductCode(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As String
            ' Unlike the list calls, the single reply value here is a String, built from three
            ' arguments in the order product, supplier, dealer code.
            Dim results() As Object = Me.Invoke("GetSupplierProductCode", New Object() {iProductID, iSupplierID, strDealerCode})
            ' A missing reply element casts to Nothing, not to an empty string, so callers should
            ' test for Nothing before using string members.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSupplierProductCodeAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Adds a Nothing user state and forwards.
            Me.GetSupplierProductCodeAsync(iProductID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSupplierProductCodeAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the supplier-code callback only once per instance.
            If (Me.GetSupplierProductCodeOperationCompleted Is Nothing) Then
                Me.GetSupplierProductCodeOperationCompleted = AddressOf Me.OnGetSupplierProductCodeOperationCompleted
            End If
            ' The string result arrives later in GetSupplierProductCodeCompleted rather than from
            ' this Sub.
            Me.InvokeAsync("GetSupplierProductCode", New Object() {iProductID, iSupplierID, strDealerCode}, Me.GetSupplierProductCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the framework outcome in GetSupplierProductCodeCompletedEventArgs when a listener
        ''' exists.
        ''' </summary>
        Private Sub OnGetSupplierProductCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSupplierProductCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If the call failed, Error is set and Results should not be used.
                RaiseEvent GetSupplierProductCodeCompleted(Me, New GetSupplierProductCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceListForConnection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceListForConnection(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Looks up insurance rows for one connection ID; the value goes first in the array,
            ' ahead of the dealer code.
            Dim results() As Object = Me.Invoke("InsuranceListForConnection", New Object() {iConnectionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceListForConnectionAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Forwards without a user state.
            Me.InsuranceListForConnectionAsync(iConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceListForConnectionAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the connection-list completion handler.
            If (Me.InsuranceListForConnectionOperationCompleted Is Nothing) Then
                Me.InsuranceListForConnectionOperationCompleted = AddressOf Me.OnInsuranceListForConnectionOperationCompleted
            End If
            ' Background form of InsuranceListForConnection; the arguments array matches the
            ' blocking call's order.
            Me.InvokeAsync("InsuranceListForConnection", New Object() {iConnectionID, strDealerCode}, Me.InsuranceListForConnectionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InsuranceListForConnectionCompleted only when a handler is subscribed.
        ''' </summary>
        Private Sub OnInsuranceListForConnectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsuranceListForConnectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the four framework values straight through to the typed args.
                RaiseEvent InsuranceListForConnectionCompleted(Me, New InsuranceListForConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceGenerateAlternateID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceGenerateAlternateID(ByVal iEBusinessProcessID As Integer, ByVal strDealerCode As String) As Integer
            ' Returns an Integer instead of a DataSet; the process ID and the dealer code are the
            ' only inputs.
            Dim results() As Object = Me.Invoke("InsuranceGenerateAlternateID", New Object() {iEBusinessProcessID, strDealerCode})
            ' When the reply carries a value, results(0) is a boxed Integer and unboxes directly.
            ' If it is Nothing, CType yields 0, so a 0 result cannot be told apart from an absent
            ' value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceGenerateAlternateIDAsync(ByVal iEBusinessProcessID As Integer, ByVal strDealerCode As String)
            ' Forwards with no user state.
            Me.InsuranceGenerateAlternateIDAsync(iEBusinessProcessID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceGenerateAlternateIDAsync(ByVal iEBusinessProcessID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Shares one delegate across all alternate-ID requests on this instance.
            If (Me.InsuranceGenerateAlternateIDOperationCompleted Is Nothing) Then
                Me.InsuranceGenerateAlternateIDOperationCompleted = AddressOf Me.OnInsuranceGenerateAlternateIDOperationCompleted
            End If
            ' The generated ID is only known once InsuranceGenerateAlternateIDCompleted fires.
            Me.InvokeAsync("InsuranceGenerateAlternateID", New Object() {iEBusinessProcessID, strDealerCode}, Me.InsuranceGenerateAlternateIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the alternate-ID outcome as a typed event when someone listens.
        ''' </summary>
        Private Sub OnInsuranceGenerateAlternateIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsuranceGenerateAlternateIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call sets Error; any integer read from these args should be taken only
                ' when Error is Nothing.
                RaiseEvent InsuranceGenerateAlternateIDCompleted(Me, New InsuranceGenerateAlternateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EbusinessProcessStoreActiveList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EbusinessProcessStoreActiveList(ByVal intEBusinessProcessID As Integer, ByVal bEBusinessProcessActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Boolean is boxed as the second array entry and passed through unchanged; how it
            ' narrows the store list is decided by the service, not here.
            Dim results() As Object = Me.Invoke("EbusinessProcessStoreActiveList", New Object() {intEBusinessProcessID, bEBusinessProcessActive, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EbusinessProcessStoreActiveListAsync(ByVal intEBusinessProcessID As Integer, ByVal bEBusinessProcessActive As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.EbusinessProcessStoreActiveListAsync(intEBusinessProcessID, bEBusinessProcessActive, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EbusinessProcessStoreActiveListAsync(ByVal intEBusinessProcessID As Integer, ByVal bEBusinessProcessActive As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' First background call creates the delegate; later ones reuse it.
            If (Me.EbusinessProcessStoreActiveListOperationCompleted Is Nothing) Then
                Me.EbusinessProcessStoreActiveListOperationCompleted = AddressOf Me.OnEbusinessProcessStoreActiveListOperationCompleted
            End If
            ' Same three values in the same order as the blocking call, followed by the callback
            ' and userState.
            Me.InvokeAsync("EbusinessProcessStoreActiveList", New Object() {intEBusinessProcessID, bEBusinessProcessActive, strDealerCode}, Me.EbusinessProcessStoreActiveListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises EbusinessProcessStoreActiveListCompleted with the framework's outcome when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnEbusinessProcessStoreActiveListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EbusinessProcessStoreActiveListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if any, is inside Results.
                RaiseEvent EbusinessProcessStoreActiveListCompleted(Me, New EbusinessProcessStoreActiveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent; the reply is cast to DataSet.
            Dim results() As Object = Me.Invoke("ProofTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProofTypeListAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ProofTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProofTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the proof-type callback.
            If (Me.ProofTypeListOperationCompleted Is Nothing) Then
                Me.ProofTypeListOperationCompleted = AddressOf Me.OnProofTypeListOperationCompleted
            End If
            ' Completion is reported through ProofTypeListCompleted, not through a return value.
            Me.InvokeAsync("ProofTypeList", New Object() {strDealerCode}, Me.ProofTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips building event args when ProofTypeListCompleted has no subscribers.
        ''' </summary>
        Private Sub OnProofTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the framework argument alongside
                ' Results.
                RaiseEvent ProofTypeListCompleted(Me, New ProofTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofList(ByVal iConnectionID As Integer, ByVal iCustomerID As Integer, ByVal iProofID As Integer, ByVal iImageFilterType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five values are sent in declaration order: connection, customer, proof, image filter
            ' type, then the dealer code. All four integers are boxed, and their meaning as
            ' filters is left to the service.
            Dim results() As Object = Me.Invoke("ProofList", New Object() {iConnectionID, iCustomerID, iProofID, iImageFilterType, strDealerCode})
            ' Returns Nothing if the response has no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProofListAsync(ByVal iConnectionID As Integer, ByVal iCustomerID As Integer, ByVal iProofID As Integer, ByVal iImageFilterType As Integer, ByVal strDealerCode As String)
            ' Forwards to the six-argument ProofListAsync overload with Nothing as userState, so
            ' overlapping proof-list completions started here carry no distinguishing state.
            Me.ProofListAsync(iConnectionID, iCustomerID, iProofID, iImageFilterType, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
