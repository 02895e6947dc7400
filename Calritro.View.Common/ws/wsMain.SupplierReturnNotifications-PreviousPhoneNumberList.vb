' Client-side calls to a remote SOAP web service for supplier and head-office returns, return
' printouts, pending despatch searches, item status checks, retail version checks and a customer's
' previous phone numbers. Each blocking function packs its arguments into an object array in
' signature order and passes it, with the operation name, to the base protocol's Invoke. It then
' casts the returned array back: element 0 is the return value and later elements are ByRef
' outputs. Each Async overload instead calls InvokeAsync with a per-operation SendOrPostCallback
' field that is created on first use, and a matching private handler turns the completion data
' into a typed event. Those cached callback fields are the only state the members share.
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
        ''' Each of these fields holds the completion delegate for one operation. It starts as
        ''' Nothing and is filled by the first Async call, so later calls on the same instance reuse
        ''' one delegate instead of allocating a new one each time.
        ''' </summary>
        Private SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnPrintSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HeadOfficeReturnPrintSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReturnReceivedPrintSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierDespatchSearchPendingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnCheckCurrentItemStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnExportToExcelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetailLatestVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetailLatestVersionNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PreviousPhoneNumberListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer, ByVal userState As Object)
            ' Checking for Nothing first means the delegate is normally built once per proxy
            ' instance. If two threads race here, both create delegates to the same handler on the
            ' same instance, so either result works.
            If (Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted Is Nothing) Then
                ' The delegate points at this instance's private handler, which is where the raw
                ' completion data is turned into the typed event.
                Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted = AddressOf Me.OnSupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted
            End If
            ' The arguments must stay in the exact order of the operation's parameter list,
            ' because the base protocol maps them by position to message elements. userState is
            ' returned unchanged in the completion args so callers can tell overlapping requests
            ' apart.
            Me.InvokeAsync("SupplierReturnDetailProductSearchWithStartingIDWithItems", New Object() {SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID}, Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base protocol reports completion. It is called through the synchronization
        ''' context captured when InvokeAsync was called, so a Windows Forms caller receives the
        ''' event on its UI thread.
        ''' </summary>
        Private Sub OnSupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted(ByVal arg As Object)
            ' The name ending in Event is the hidden delegate field Visual Basic creates for the
            ' event. If no handler is attached, the result, including any error, is dropped
            ' without notice.
            If (Not (Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs built by the protocol, which carries the raw
                ' result array, any exception, the cancel flag and the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On this async path a server fault or network failure is not thrown to whoever
                ' called the Async method; it reaches handlers only through the Error value passed
                ' here.
                RaiseEvent SupplierReturnDetailProductSearchWithStartingIDWithItemsCompleted(Me, New SupplierReturnDetailProductSearchWithStartingIDWithItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnNotifications(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ProductID As Integer, ByVal ProductName As String, ByVal SupplierID As Integer, ByVal ReturnDateBefore As Date, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. The name string selects the SOAP attribute
            ' on this function, so renaming the function without the string, or the reverse,
            ' breaks the call. ReturnDateBefore is sent as an XML dateTime. A server fault
            ' surfaces here as a SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("SupplierReturnNotifications", New Object() {SiteID, LocationID, ProductCategoryID, DepartmentID, ProductID, ProductName, SupplierID, ReturnDateBefore, NotificationType, EmployeeID, ApplicationID, strDealerCode})
            ' Element 0 of the result array is the return value. If that element is Nothing, CType
            ' passes Nothing through, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnNotificationsAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ProductID As Integer, ByVal ProductName As String, ByVal SupplierID As Integer, ByVal ReturnDateBefore As Date, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            ' Convenience overload that passes Nothing as userState. The request still runs, but
            ' its handler cannot tell it apart from other calls made without state.
            Me.SupplierReturnNotificationsAsync(SiteID, LocationID, ProductCategoryID, DepartmentID, ProductID, ProductName, SupplierID, ReturnDateBefore, NotificationType, EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnNotificationsAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ProductID As Integer, ByVal ProductName As String, ByVal SupplierID As Integer, ByVal ReturnDateBefore As Date, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is shared by every notification request on this proxy, so concurrent
            ' requests are told apart only by their userState.
            If (Me.SupplierReturnNotificationsOperationCompleted Is Nothing) Then
                Me.SupplierReturnNotificationsOperationCompleted = AddressOf Me.OnSupplierReturnNotificationsOperationCompleted
            End If
            ' The twelve values go out in the same order as the blocking version uses, so the two
            ' call paths produce identical request messages.
            Me.InvokeAsync("SupplierReturnNotifications", New Object() {SiteID, LocationID, ProductCategoryID, DepartmentID, ProductID, ProductName, SupplierID, ReturnDateBefore, NotificationType, EmployeeID, ApplicationID, strDealerCode}, Me.SupplierReturnNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the protocol's untyped completion callback to the
        ''' SupplierReturnNotificationsCompleted event.
        ''' </summary>
        Private Sub OnSupplierReturnNotificationsOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the completed request's data set is discarded here.
            If (Not (Me.SupplierReturnNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over uncast; the typed args class is what
                ' exposes it to handlers.
                RaiseEvent SupplierReturnNotificationsCompleted(Me, New SupplierReturnNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnPrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnPrintSelect(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the return ID and dealer code are sent; the whole printout comes back as one
            ' DataSet in element 0.
            Dim results() As Object = Me.Invoke("SupplierReturnPrintSelect", New Object() {SupplierReturnID, strDealerCode})
            ' A Nothing element converts to Nothing rather than to an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnPrintSelectAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String)
            ' Delegates to the stateful overload with a Nothing userState.
            Me.SupplierReturnPrintSelectAsync(SupplierReturnID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnPrintSelectAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the print-select handler the first time any asynchronous print select
            ' runs on this instance.
            If (Me.SupplierReturnPrintSelectOperationCompleted Is Nothing) Then
                Me.SupplierReturnPrintSelectOperationCompleted = AddressOf Me.OnSupplierReturnPrintSelectOperationCompleted
            End If
            ' Passing the same cached delegate every time is why the handler has to read userState
            ' to know which request finished.
            Me.InvokeAsync("SupplierReturnPrintSelect", New Object() {SupplierReturnID, strDealerCode}, Me.SupplierReturnPrintSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SupplierReturnPrintSelectCompleted only when something is listening.
        ''' </summary>
        Private Sub OnSupplierReturnPrintSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierReturnPrintSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded so handlers can check them before touching the
                ' results.
                RaiseEvent SupplierReturnPrintSelectCompleted(Me, New SupplierReturnPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnPrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnPrintSelect(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as the supplier return print call, but keyed by HeadOfficeReturnID; the
            ' operation name string must match this function's name for the protocol to find its
            ' SOAP settings.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnPrintSelect", New Object() {HeadOfficeReturnID, strDealerCode})
            ' The data set is taken from the first and only element of the reply array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnPrintSelectAsync(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload below with no caller state.
            Me.HeadOfficeReturnPrintSelectAsync(HeadOfficeReturnID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnPrintSelectAsync(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and kept in
            ' HeadOfficeReturnPrintSelectOperationCompleted for later calls.
            If (Me.HeadOfficeReturnPrintSelectOperationCompleted Is Nothing) Then
                Me.HeadOfficeReturnPrintSelectOperationCompleted = AddressOf Me.OnHeadOfficeReturnPrintSelectOperationCompleted
            End If
            ' Starts the request and returns at once; the result arrives later through the
            ' completed event.
            Me.InvokeAsync("HeadOfficeReturnPrintSelect", New Object() {HeadOfficeReturnID, strDealerCode}, Me.HeadOfficeReturnPrintSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the protocol completion into HeadOfficeReturnPrintSelectCompleted for
        ''' subscribers.
        ''' </summary>
        Private Sub OnHeadOfficeReturnPrintSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnPrintSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState from the Async call comes back here unchanged.
                RaiseEvent HeadOfficeReturnPrintSelectCompleted(Me, New HeadOfficeReturnPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnReceivedPrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnReceivedPrintSelect(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' GRNID is the only record key sent; the reply is read from element 0.
            Dim results() As Object = Me.Invoke("ReturnReceivedPrintSelect", New Object() {GRNID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnReceivedPrintSelectAsync(ByVal GRNID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ReturnReceivedPrintSelectAsync(GRNID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnReceivedPrintSelectAsync(ByVal GRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First asynchronous use on this instance creates and stores the delegate.
            If (Me.ReturnReceivedPrintSelectOperationCompleted Is Nothing) Then
                Me.ReturnReceivedPrintSelectOperationCompleted = AddressOf Me.OnReturnReceivedPrintSelectOperationCompleted
            End If
            ' The argument order matches the blocking ReturnReceivedPrintSelect exactly.
            Me.InvokeAsync("ReturnReceivedPrintSelect", New Object() {GRNID, strDealerCode}, Me.ReturnReceivedPrintSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the received-return print request; it does nothing if no event subscriber
        ''' exists.
        ''' </summary>
        Private Sub OnReturnReceivedPrintSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReturnReceivedPrintSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the operation's own event args type.
                RaiseEvent ReturnReceivedPrintSelectCompleted(Me, New ReturnReceivedPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierDespatchSearchPending", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierDespatchSearchPending(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' RALevelID is a Short. With Option Strict Off, passing an Integer such as 40000
            ' compiles but fails at run time with an OverflowException, because 40000 exceeds
            ' 32767. The ten values are sent in signature order.
            Dim results() As Object = Me.Invoke("SupplierDespatchSearchPending", New Object() {SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, strDealerCode})
            ' The matching pending despatches come back as one DataSet in element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierDespatchSearchPendingAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String)
            ' Forwards every search value unchanged, adding Nothing as userState.
            Me.SupplierDespatchSearchPendingAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierDespatchSearchPendingAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reuses the stored delegate after the first pending-despatch search on this instance.
            If (Me.SupplierDespatchSearchPendingOperationCompleted Is Nothing) Then
                Me.SupplierDespatchSearchPendingOperationCompleted = AddressOf Me.OnSupplierDespatchSearchPendingOperationCompleted
            End If
            ' Same positional argument array as the blocking search, so both paths build the same
            ' request.
            Me.InvokeAsync("SupplierDespatchSearchPending", New Object() {SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, strDealerCode}, Me.SupplierDespatchSearchPendingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the protocol's completion into SupplierDespatchSearchPendingCompleted.
        ''' </summary>
        Private Sub OnSupplierDespatchSearchPendingOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierDespatchSearchPendingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any server fault appears only in the Error value forwarded here, not as an
                ' exception.
                RaiseEvent SupplierDespatchSearchPendingCompleted(Me, New SupplierDespatchSearchPendingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnCheckCurrentItemStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SupplierReturnCheckCurrentItemStatus(ByRef dsItem As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' dsItem is both sent to the server and received back. The reply's first element
            ' replaces the caller's variable, so the caller sees the server's DataSet, while any
            ' other variable still pointing at the object passed in keeps its old contents.
            Dim results() As Object = Me.Invoke("SupplierReturnCheckCurrentItemStatus", New Object() {dsItem, SiteID, strDealerCode})
            ' Because the Sub has no return value, element 0 holds the ByRef output rather than a
            ' function result.
            dsItem = CType(results(0),System.Data.DataSet)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnCheckCurrentItemStatusAsync(ByVal dsItem As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' The async form takes dsItem ByVal, because the updated DataSet can come back only
            ' through the completion event, not through this argument.
            Me.SupplierReturnCheckCurrentItemStatusAsync(dsItem, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnCheckCurrentItemStatusAsync(ByVal dsItem As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the status-check delegate on first use and keeps it for later calls.
            If (Me.SupplierReturnCheckCurrentItemStatusOperationCompleted Is Nothing) Then
                Me.SupplierReturnCheckCurrentItemStatusOperationCompleted = AddressOf Me.OnSupplierReturnCheckCurrentItemStatusOperationCompleted
            End If
            ' The DataSet is serialized into the request at the moment of this call, so later
            ' changes the caller makes to it are not sent.
            Me.InvokeAsync("SupplierReturnCheckCurrentItemStatus", New Object() {dsItem, SiteID, strDealerCode}, Me.SupplierReturnCheckCurrentItemStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SupplierReturnCheckCurrentItemStatusCompleted when handlers are attached;
        ''' otherwise the returned DataSet is lost.
        ''' </summary>
        Private Sub OnSupplierReturnCheckCurrentItemStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierReturnCheckCurrentItemStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers find the server-updated DataSet in the results carried by these args.
                RaiseEvent SupplierReturnCheckCurrentItemStatusCompleted(Me, New SupplierReturnCheckCurrentItemStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnExportToExcel", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnExportToExcel(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the return ID and dealer code and receives the export rows as one DataSet in
            ' element 0.
            Dim results() As Object = Me.Invoke("SupplierReturnExportToExcel", New Object() {SupplierReturnID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnExportToExcelAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String)
            ' Forwards with no caller state.
            Me.SupplierReturnExportToExcelAsync(SupplierReturnID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnExportToExcelAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is stored on the first asynchronous export request.
            If (Me.SupplierReturnExportToExcelOperationCompleted Is Nothing) Then
                Me.SupplierReturnExportToExcelOperationCompleted = AddressOf Me.OnSupplierReturnExportToExcelOperationCompleted
            End If
            ' Begins the export request without blocking; the data arrives through
            ' SupplierReturnExportToExcelCompleted.
            Me.InvokeAsync("SupplierReturnExportToExcel", New Object() {SupplierReturnID, strDealerCode}, Me.SupplierReturnExportToExcelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips event creation entirely when nothing subscribes.
        ''' </summary>
        Private Sub OnSupplierReturnExportToExcelOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierReturnExportToExcelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results, error, cancel flag and state into the typed args.
                RaiseEvent SupplierReturnExportToExcelCompleted(Me, New SupplierReturnExportToExcelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailLatestVersion", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailLatestVersion(ByRef sURL As String, ByRef bIsCompulsory As Boolean, ByVal strDealerCode As String) As String
            ' sURL and bIsCompulsory are sent with the caller's current values and come back as
            ' outputs. The result array holds the string return value first, then the ByRef values
            ' in parameter order.
            Dim results() As Object = Me.Invoke("RetailLatestVersion", New Object() {sURL, bIsCompulsory, strDealerCode})
            ' For a reply carrying a version string, a URL and True, results is {version, URL,
            ' True}. sURL takes element 1, bIsCompulsory takes element 2, and the function returns
            ' element 0.
            sURL = CType(results(1),String)
            ' Converting a Nothing element to Boolean gives False, so an absent flag reads as not
            ' compulsory.
            bIsCompulsory = CType(results(2),Boolean)
            ' The return value is read last, after both ByRef outputs have been assigned.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetailLatestVersionAsync(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal strDealerCode As String)
            ' The async overloads take sURL and bIsCompulsory ByVal, since their returned values
            ' can reach the caller only through the completed event.
            Me.RetailLatestVersionAsync(sURL, bIsCompulsory, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetailLatestVersionAsync(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the version-check handler on first use.
            If (Me.RetailLatestVersionOperationCompleted Is Nothing) Then
                Me.RetailLatestVersionOperationCompleted = AddressOf Me.OnRetailLatestVersionOperationCompleted
            End If
            ' The current sURL and bIsCompulsory values are still sent, matching the blocking
            ' call's request.
            Me.InvokeAsync("RetailLatestVersion", New Object() {sURL, bIsCompulsory, strDealerCode}, Me.RetailLatestVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RetailLatestVersionCompleted for subscribers; the updated URL and flag travel
        ''' inside the results array.
        ''' </summary>
        Private Sub OnRetailLatestVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetailLatestVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's state is returned alongside the three-element result.
                RaiseEvent RetailLatestVersionCompleted(Me, New RetailLatestVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailLatestVersionNew", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailLatestVersionNew(ByRef sURL As String, ByRef bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String) As String
            ' b64BitVersion is input only. It sits between the outputs and the dealer code in the
            ' request but does not appear in the reply, so the outputs are still read at indexes 1
            ' and 2.
            Dim results() As Object = Me.Invoke("RetailLatestVersionNew", New Object() {sURL, bIsCompulsory, b64BitVersion, strDealerCode})
            ' Same index layout as RetailLatestVersion: element 1 is the URL and element 2 is the
            ' compulsory flag.
            sURL = CType(results(1),String)
            bIsCompulsory = CType(results(2),Boolean)
            ' Element 0 is the string returned by the operation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetailLatestVersionNewAsync(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String)
            ' Forwards all four values with a Nothing userState.
            Me.RetailLatestVersionNewAsync(sURL, bIsCompulsory, b64BitVersion, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetailLatestVersionNewAsync(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate for this operation is separate from the older version check's, so the
            ' two events never fire for each other's requests.
            If (Me.RetailLatestVersionNewOperationCompleted Is Nothing) Then
                Me.RetailLatestVersionNewOperationCompleted = AddressOf Me.OnRetailLatestVersionNewOperationCompleted
            End If
            ' The four values go out in the same order as the blocking RetailLatestVersionNew.
            Me.InvokeAsync("RetailLatestVersionNew", New Object() {sURL, bIsCompulsory, b64BitVersion, strDealerCode}, Me.RetailLatestVersionNewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts completion of the newer version check into RetailLatestVersionNewCompleted.
        ''' </summary>
        Private Sub OnRetailLatestVersionNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetailLatestVersionNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the version, URL and flag from the results carried here.
                RaiseEvent RetailLatestVersionNewCompleted(Me, New RetailLatestVersionNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreviousPhoneNumberList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreviousPhoneNumberList(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' DealerCode is passed in the same trailing position used by every other operation
            ' here, even though it is named differently.
            Dim results() As Object = Me.Invoke("PreviousPhoneNumberList", New Object() {CustomerID, DealerCode})
            ' The previous numbers for the customer come back as one DataSet in element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PreviousPhoneNumberListAsync(ByVal CustomerID As Integer, ByVal DealerCode As String)
            ' Forwards with no caller state.
            Me.PreviousPhoneNumberListAsync(CustomerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PreviousPhoneNumberListAsync(ByVal CustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Binds the phone-number handler once per proxy instance.
            If (Me.PreviousPhoneNumberListOperationCompleted Is Nothing) Then
                Me.PreviousPhoneNumberListOperationCompleted = AddressOf Me.OnPreviousPhoneNumberListOperationCompleted
            End If
            ' Starts the lookup and returns immediately; the customer ID and dealer code go out in
            ' signature order.
            Me.InvokeAsync("PreviousPhoneNumberList", New Object() {CustomerID, DealerCode}, Me.PreviousPhoneNumberListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the phone-number lookup; without subscribers the returned data set is
        ''' dropped.
        ''' </summary>
        Private Sub OnPreviousPhoneNumberListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PreviousPhoneNumberListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the raw results together with any error, the cancel flag and
                ' their own userState.
                RaiseEvent PreviousPhoneNumberListCompleted(Me, New PreviousPhoneNumberListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
