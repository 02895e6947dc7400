' Provides typed client calls to a SOAP web service for connection reports, connection lists,
' disconnection and despatch data, each operation offered as a blocking function and a pair of
' asynchronous overloads. The blocking form passes its arguments positionally to Invoke and casts
' the first element of the returned array to a DataSet or Boolean. The asynchronous form lazily
' creates a per-operation SendOrPostCallback, keeps it in a private field for reuse, and hands it
' to InvokeAsync with an optional user state. When the call finishes, the matching On...Completed
' handler wraps the result, error, cancellation flag and user state in an operation-specific event
' args object and raises that operation's Completed event. The shorter async overloads forward to
' the longer ones with Nothing as user state.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first NettConnectionReportAsync call and reused afterwards, so every
        ''' asynchronous call of that operation completes through this one delegate; each callback
        ''' field below follows the same lazy pattern for its own operation.
        ''' </summary>
        Private NettConnectionReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by all ConnectionAnalysisReportAsync calls on this proxy instance once it has
        ''' been created.
        ''' </summary>
        Private ConnectionAnalysisReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing until ConnectionRenewalReportAsync runs for the first time.
        ''' </summary>
        Private ConnectionRenewalReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled on the first ConnectionListAsync call and then kept for later calls.
        ''' </summary>
        Private ConnectionListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy, reused callback for ConnectionListForCustomerAsync.
        ''' </summary>
        Private ConnectionListForCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy, reused callback for ConnectionListByConnectionIDAsync.
        ''' </summary>
        Private ConnectionListByConnectionIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy, reused callback for ConnectionComponentListAsync.
        ''' </summary>
        Private ConnectionComponentListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ConnectionDisconnectAsync, the one operation here whose reply is a Boolean
        ''' rather than a DataSet.
        ''' </summary>
        Private ConnectionDisconnectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DespatchLoadDataAsync; it is kept in a separate field from the
        ''' DespatchLoadDataNew callback, so the two operations raise separate events even though
        ''' their arguments match.
        ''' </summary>
        Private DespatchLoadDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DespatchLoadDataNewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigned on the first SaleOrderDataListForDespatchAsync call and reused for later ones.
        ''' </summary>
        Private SaleOrderDataListForDespatchOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Private Sub OnConnectionPerformanceReportOperationCompleted(ByVal arg As Object)
            ' ConnectionPerformanceReportCompletedEvent is the hidden delegate field that VB
            ' generates behind the ConnectionPerformanceReportCompleted event; testing it for
            ' Nothing skips the cast and the event args allocation when no handler is attached.
            If (Not (Me.ConnectionPerformanceReportCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the callback argument, so this
                ' narrowing cast holds for callbacks that come from InvokeAsync; any other object
                ' would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go straight into the typed args, so a
                ' subscriber should check Error and Cancelled first, because a failed or cancelled
                ' call has no reply to read.
                RaiseEvent ConnectionPerformanceReportCompleted(Me, New ConnectionPerformanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NettConnectionReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NettConnectionReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this proxy method by name through reflection, serializes the array in
            ' the order of this function's parameters and blocks until the reply arrives, so the
            ' string must match the function name and the array must follow the parameter order. A
            ' SOAP fault or transport failure surfaces here as an exception. The six Integer IDs
            ' can be swapped without a compile error and would still be sent, just under the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("NettConnectionReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ProductCategoryID, strDealerCode})
            ' Invoke puts the return value first, followed by any ByRef parameters; with none
            ' here, results(0) is the only element. A reply that carries no dataset casts to
            ' Nothing rather than failing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NettConnectionReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            ' With Nothing as user state, the completion event cannot tell this call apart from
            ' other calls started without state.
            Me.NettConnectionReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NettConnectionReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The check lets the delegate be created once per proxy instance, so repeated calls do
            ' not build a new callback each time.
            If (Me.NettConnectionReportOperationCompleted Is Nothing) Then
                Me.NettConnectionReportOperationCompleted = AddressOf Me.OnNettConnectionReportOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the same positional array as the blocking
            ' call. The callback runs through the AsyncOperation created for the call, so it is
            ' posted to the synchronization context that was current when InvokeAsync ran; a UI
            ' caller therefore receives the Completed event on its own thread.
            Me.InvokeAsync("NettConnectionReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, SupplierID, ProductCategoryID, strDealerCode}, Me.NettConnectionReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a NettConnectionReportAsync call finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnNettConnectionReportOperationCompleted(ByVal arg As Object)
            ' Without any subscriber the result is simply dropped; no exception from the call is
            ' rethrown here.
            If (Not (Me.NettConnectionReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply DataSet travels inside Results and is only reachable through the args
                ' object built here.
                RaiseEvent NettConnectionReportCompleted(Me, New NettConnectionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionAnalysisReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionAnalysisReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' LogedInEmployeeID and EmployeeID are both Integers next to the other IDs, so their
            ' positions in this array, not their names, decide which service parameter each fills.
            Dim results() As Object = Me.Invoke("ConnectionAnalysisReport", New Object() {DateFrom, DateTo, CountryID, EmployeeID, SiteID, NetworkID, SupplierID, LogedInEmployeeID, strDealerCode})
            ' Same shape as the other report calls: the first result element is the DataSet, or
            ' Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionAnalysisReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload below with Nothing as user state.
            Me.ConnectionAnalysisReportAsync(DateFrom, DateTo, CountryID, EmployeeID, SiteID, NetworkID, SupplierID, LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionAnalysisReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal SupplierID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the shared completion callback, as in the other async methods.
            If (Me.ConnectionAnalysisReportOperationCompleted Is Nothing) Then
                Me.ConnectionAnalysisReportOperationCompleted = AddressOf Me.OnConnectionAnalysisReportOperationCompleted
            End If
            ' The array order here must match the blocking ConnectionAnalysisReport call, since
            ' both are serialized against that function's parameter list.
            Me.InvokeAsync("ConnectionAnalysisReport", New Object() {DateFrom, DateTo, CountryID, EmployeeID, SiteID, NetworkID, SupplierID, LogedInEmployeeID, strDealerCode}, Me.ConnectionAnalysisReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionAnalysisReportAsync.
        ''' </summary>
        Private Sub OnConnectionAnalysisReportOperationCompleted(ByVal arg As Object)
            ' Returns quietly when nothing is subscribed to ConnectionAnalysisReportCompleted.
            If (Not (Me.ConnectionAnalysisReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the service faulted or could not be reached; Results is only
                ' meaningful when Error is Nothing and Cancelled is False.
                RaiseEvent ConnectionAnalysisReportCompleted(Me, New ConnectionAnalysisReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionRenewalReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionRenewalReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal OnlyNewAndUpgrades As Boolean, ByVal OnlyInduvidual As Boolean, ByVal OnlyCompanies As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eleven values go out in signature order; the three Boolean filters sit side by side,
            ' so swapping OnlyNewAndUpgrades, OnlyInduvidual and OnlyCompanies in this array
            ' compiles and is sent without any error.
            Dim results() As Object = Me.Invoke("ConnectionRenewalReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, EmployeeID, OnlyNewAndUpgrades, OnlyInduvidual, OnlyCompanies, strDealerCode})
            ' The cast succeeds whatever the filters were; an empty result is still returned as a
            ' DataSet or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionRenewalReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal OnlyNewAndUpgrades As Boolean, ByVal OnlyInduvidual As Boolean, ByVal OnlyCompanies As Boolean, ByVal strDealerCode As String)
            ' Nothing is passed as user state, so this call is anonymous to its completion
            ' handler.
            Me.ConnectionRenewalReportAsync(DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, EmployeeID, OnlyNewAndUpgrades, OnlyInduvidual, OnlyCompanies, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionRenewalReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CountryID As Integer, ByVal RegionID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal OnlyNewAndUpgrades As Boolean, ByVal OnlyInduvidual As Boolean, ByVal OnlyCompanies As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the renewal report callback only once.
            If (Me.ConnectionRenewalReportOperationCompleted Is Nothing) Then
                Me.ConnectionRenewalReportOperationCompleted = AddressOf Me.OnConnectionRenewalReportOperationCompleted
            End If
            ' The three Boolean flags are passed through unchanged; the proxy neither checks nor
            ' combines them.
            Me.InvokeAsync("ConnectionRenewalReport", New Object() {DateFrom, DateTo, CountryID, RegionID, SiteID, NetworkID, EmployeeID, OnlyNewAndUpgrades, OnlyInduvidual, OnlyCompanies, strDealerCode}, Me.ConnectionRenewalReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionRenewalReportAsync.
        ''' </summary>
        Private Sub OnConnectionRenewalReportOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when no handler is attached to
            ' ConnectionRenewalReportCompleted.
            If (Not (Me.ConnectionRenewalReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back as given, which is how a caller with several renewal
                ' reports running matches each result to its request.
                RaiseEvent ConnectionRenewalReportCompleted(Me, New ConnectionRenewalReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute makes the proxy send the member named
            ' cCalritroAuthenticationValue as a SOAP header with this request. It applies only to
            ' operations that carry the attribute, so the report, disconnect and despatch calls in
            ' this class are sent without it.
            Dim results() As Object = Me.Invoke("ConnectionList", New Object() {iSaleOrderID, strDealerCode})
            ' Nothing here checks the authentication member before the call; whatever it holds at
            ' this moment is what the header carries.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Short overload with no user state.
            Me.ConnectionListAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reuses one callback delegate for all ConnectionListAsync calls.
            If (Me.ConnectionListOperationCompleted Is Nothing) Then
                Me.ConnectionListOperationCompleted = AddressOf Me.OnConnectionListOperationCompleted
            End If
            ' The asynchronous path is bound to the same header-attributed method, so the header
            ' is sent here too, using the value the member holds when InvokeAsync runs.
            Me.InvokeAsync("ConnectionList", New Object() {iSaleOrderID, strDealerCode}, Me.ConnectionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionListAsync.
        ''' </summary>
        Private Sub OnConnectionListOperationCompleted(ByVal arg As Object)
            ' Stops early when ConnectionListCompleted has no subscriber.
            If (Not (Me.ConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw completion data and raises the event on the
                ' caller's synchronization context.
                RaiseEvent ConnectionListCompleted(Me, New ConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionListForCustomer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionListForCustomer(ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' This operation also carries the header attribute; CustomerID, SaleOrderID and
            ' ExcludeSaleOrder are sent in that order, and the service alone decides what the
            ' Boolean does with the sale order.
            Dim results() As Object = Me.Invoke("ConnectionListForCustomer", New Object() {CustomerID, SaleOrderID, ExcludeSaleOrder, strDealerCode})
            ' Returns the first element as a DataSet, or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionListForCustomerAsync(ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as user state.
            Me.ConnectionListForCustomerAsync(CustomerID, SaleOrderID, ExcludeSaleOrder, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionListForCustomerAsync(ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, one-time creation of the customer list callback.
            If (Me.ConnectionListForCustomerOperationCompleted Is Nothing) Then
                Me.ConnectionListForCustomerOperationCompleted = AddressOf Me.OnConnectionListForCustomerOperationCompleted
            End If
            ' Same positional array as the blocking call, so both paths stay in step only while
            ' their orders match.
            Me.InvokeAsync("ConnectionListForCustomer", New Object() {CustomerID, SaleOrderID, ExcludeSaleOrder, strDealerCode}, Me.ConnectionListForCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionListForCustomerAsync.
        ''' </summary>
        Private Sub OnConnectionListForCustomerOperationCompleted(ByVal arg As Object)
            ' No subscriber means no args are built and the result is discarded.
            If (Not (Me.ConnectionListForCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach subscribers unchanged; the handler itself does not
                ' check them.
                RaiseEvent ConnectionListForCustomerCompleted(Me, New ConnectionListForCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionListByConnectionID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionListByConnectionID(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This operation carries the same header attribute as ConnectionList, so it depends on
            ' cCalritroAuthenticationValue as well.
            Dim results() As Object = Me.Invoke("ConnectionListByConnectionID", New Object() {iSaleOrderID, iConnectionID, strDealerCode})
            ' iSaleOrderID and iConnectionID are both Integers, so their order in the array, not
            ' the compiler, keeps them in the right service parameters.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionListByConnectionIDAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Convenience overload that supplies Nothing as user state.
            Me.ConnectionListByConnectionIDAsync(iSaleOrderID, iConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionListByConnectionIDAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Shared callback for ConnectionListByConnectionIDAsync, created once.
            If (Me.ConnectionListByConnectionIDOperationCompleted Is Nothing) Then
                Me.ConnectionListByConnectionIDOperationCompleted = AddressOf Me.OnConnectionListByConnectionIDOperationCompleted
            End If
            ' Sends the same three values as the blocking call, with the authentication header
            ' attached in the same way.
            Me.InvokeAsync("ConnectionListByConnectionID", New Object() {iSaleOrderID, iConnectionID, strDealerCode}, Me.ConnectionListByConnectionIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionListByConnectionIDAsync.
        ''' </summary>
        Private Sub OnConnectionListByConnectionIDOperationCompleted(ByVal arg As Object)
            ' Exits without effect when ConnectionListByConnectionIDCompleted has no handler.
            If (Not (Me.ConnectionListByConnectionIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The subscriber receives the raw completion fields wrapped in the operation's own
                ' args type.
                RaiseEvent ConnectionListByConnectionIDCompleted(Me, New ConnectionListByConnectionIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionComponentList(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Also header-attributed; only the connection ID and dealer code are sent, with no
            ' sale order ID.
            Dim results() As Object = Me.Invoke("ConnectionComponentList", New Object() {iConnectionID, strDealerCode})
            ' A missing dataset comes back as Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionComponentListAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Short overload passing Nothing as user state.
            Me.ConnectionComponentListAsync(iConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionComponentListAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the component list callback once and keeps it.
            If (Me.ConnectionComponentListOperationCompleted Is Nothing) Then
                Me.ConnectionComponentListOperationCompleted = AddressOf Me.OnConnectionComponentListOperationCompleted
            End If
            ' Starts the call and returns immediately; the outcome arrives through
            ' ConnectionComponentListCompleted.
            Me.InvokeAsync("ConnectionComponentList", New Object() {iConnectionID, strDealerCode}, Me.ConnectionComponentListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionComponentListAsync.
        ''' </summary>
        Private Sub OnConnectionComponentListOperationCompleted(ByVal arg As Object)
            ' Returns silently when ConnectionComponentListCompleted has no subscriber.
            If (Not (Me.ConnectionComponentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the error and cancellation state on, so failures are reported through the
                ' event rather than thrown.
                RaiseEvent ConnectionComponentListCompleted(Me, New ConnectionComponentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDisconnect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDisconnect(ByVal bTerminateOnly As Boolean, ByVal ConnectionID As Integer, ByVal Disconnectdate As Date, ByVal ClawbackReasonID As Integer, ByVal ClawbackComment As String, ByVal UpdatedEmployeeID As Integer, ByVal UpdatedDate As Date, ByVal strDealerCode As String) As Boolean
            ' This call has no header attribute. Both Date values are sent exactly as the caller
            ' gives them, so UpdatedDate is never filled in by the proxy; eight values go out in
            ' signature order.
            Dim results() As Object = Me.Invoke("ConnectionDisconnect", New Object() {bTerminateOnly, ConnectionID, Disconnectdate, ClawbackReasonID, ClawbackComment, UpdatedEmployeeID, UpdatedDate, strDealerCode})
            ' Under Option Strict Off, CType of Nothing to Boolean yields False, so a reply
            ' without a value reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDisconnectAsync(ByVal bTerminateOnly As Boolean, ByVal ConnectionID As Integer, ByVal Disconnectdate As Date, ByVal ClawbackReasonID As Integer, ByVal ClawbackComment As String, ByVal UpdatedEmployeeID As Integer, ByVal UpdatedDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as user state, so concurrent disconnects started this way
            ' cannot be told apart in the event.
            Me.ConnectionDisconnectAsync(bTerminateOnly, ConnectionID, Disconnectdate, ClawbackReasonID, ClawbackComment, UpdatedEmployeeID, UpdatedDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDisconnectAsync(ByVal bTerminateOnly As Boolean, ByVal ConnectionID As Integer, ByVal Disconnectdate As Date, ByVal ClawbackReasonID As Integer, ByVal ClawbackComment As String, ByVal UpdatedEmployeeID As Integer, ByVal UpdatedDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the disconnect callback on first use.
            If (Me.ConnectionDisconnectOperationCompleted Is Nothing) Then
                Me.ConnectionDisconnectOperationCompleted = AddressOf Me.OnConnectionDisconnectOperationCompleted
            End If
            ' The Boolean, ID, Date, comment and employee values must stay in the same order as in
            ' the blocking ConnectionDisconnect call.
            Me.InvokeAsync("ConnectionDisconnect", New Object() {bTerminateOnly, ConnectionID, Disconnectdate, ClawbackReasonID, ClawbackComment, UpdatedEmployeeID, UpdatedDate, strDealerCode}, Me.ConnectionDisconnectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ConnectionDisconnectAsync.
        ''' </summary>
        Private Sub OnConnectionDisconnectOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the Boolean outcome of the disconnect is never seen by the
            ' caller.
            If (Not (Me.ConnectionDisconnectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply sits inside Results; Error is set instead when the service
                ' call fails.
                RaiseEvent ConnectionDisconnectCompleted(Me, New ConnectionDisconnectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchLoadData(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' DespatchLoadData and DespatchLoadDataNew take identical arguments, so the operation
            ' name string and the SOAP action in the attribute are all that decide which server
            ' operation runs.
            Dim results() As Object = Me.Invoke("DespatchLoadData", New Object() {iDespatchID, iSaleID, strDealerCode})
            ' The first result element is the DataSet, or Nothing when none is returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchLoadDataAsync(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String)
            ' Short overload supplying Nothing as user state.
            Me.DespatchLoadDataAsync(iDespatchID, iSaleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchLoadDataAsync(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created once and reused for every DespatchLoadDataAsync call.
            If (Me.DespatchLoadDataOperationCompleted Is Nothing) Then
                Me.DespatchLoadDataOperationCompleted = AddressOf Me.OnDespatchLoadDataOperationCompleted
            End If
            ' Uses the DespatchLoadData name and callback; mixing these up with the New variant
            ' would route the reply to the wrong event.
            Me.InvokeAsync("DespatchLoadData", New Object() {iDespatchID, iSaleID, strDealerCode}, Me.DespatchLoadDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DespatchLoadDataAsync.
        ''' </summary>
        Private Sub OnDespatchLoadDataOperationCompleted(ByVal arg As Object)
            ' Nothing happens when DespatchLoadDataCompleted has no subscriber.
            If (Not (Me.DespatchLoadDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DespatchLoadDataCompleted only, never the New variant's event, even
                ' though both calls take the same arguments.
                RaiseEvent DespatchLoadDataCompleted(Me, New DespatchLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadDataNew", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchLoadDataNew(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Differs from DespatchLoadData only in the name string and the SOAP action, so a
            ' change of operation must update both together.
            Dim results() As Object = Me.Invoke("DespatchLoadDataNew", New Object() {iDespatchID, iSaleID, strDealerCode})
            ' The reply is cast the same way as in DespatchLoadData.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchLoadDataNewAsync(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as user state.
            Me.DespatchLoadDataNewAsync(iDespatchID, iSaleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchLoadDataNewAsync(ByVal iDespatchID As Integer, ByVal iSaleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Separate lazy callback field, so completions of this operation go to
            ' DespatchLoadDataNewCompleted.
            If (Me.DespatchLoadDataNewOperationCompleted Is Nothing) Then
                Me.DespatchLoadDataNewOperationCompleted = AddressOf Me.OnDespatchLoadDataNewOperationCompleted
            End If
            ' Starts the asynchronous DespatchLoadDataNew request and returns at once.
            Me.InvokeAsync("DespatchLoadDataNew", New Object() {iDespatchID, iSaleID, strDealerCode}, Me.DespatchLoadDataNewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DespatchLoadDataNewAsync.
        ''' </summary>
        Private Sub OnDespatchLoadDataNewOperationCompleted(ByVal arg As Object)
            ' Returns without effect when DespatchLoadDataNewCompleted has no handler.
            If (Not (Me.DespatchLoadDataNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the reply DataSet, any error and the caller's user state.
                RaiseEvent DespatchLoadDataNewCompleted(Me, New DespatchLoadDataNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListForDespatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDataListForDespatch(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' No header attribute on this operation; the sale order ID and dealer code are sent in
            ' that order.
            Dim results() As Object = Me.Invoke("SaleOrderDataListForDespatch", New Object() {SaleOrderID, strDealerCode})
            ' Returns the first result element as a DataSet, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDataListForDespatchAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            ' Convenience overload that passes Nothing as user state.
            Me.SaleOrderDataListForDespatchAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDataListForDespatchAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback for this operation is also created only on the first asynchronous call.
            If (Me.SaleOrderDataListForDespatchOperationCompleted Is Nothing) Then
                ' AddressOf binds the completion handler to this proxy instance, so completions
                ' are routed back through this object's events.
                Me.SaleOrderDataListForDespatchOperationCompleted = AddressOf Me.OnSaleOrderDataListForDespatchOperationCompleted
            End If
            ' Returns immediately; the reply reaches the caller only through the completion
            ' handler bound above.
            Me.InvokeAsync("SaleOrderDataListForDespatch", New Object() {SaleOrderID, strDealerCode}, Me.SaleOrderDataListForDespatchOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
