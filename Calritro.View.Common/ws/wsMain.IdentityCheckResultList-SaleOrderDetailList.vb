' Wraps twelve remote SOAP operations covering identity checks, sale orders, staff reassignment
' and web-sale imports as methods of a client proxy built on SoapHttpClientProtocol. For each
' operation, a blocking method packs its arguments into an object array in declaration order and
' hands it to Invoke. Invoke serializes them as a wrapped, literal SOAP request and returns the
' reply's values, the first of which is the return value. Two Async overloads start the same
' request without blocking, and the shorter one forwards Nothing as the user state. When the reply
' arrives, a private handler held in a per-operation SendOrPostCallback field turns the
' InvokeCompletedEventArgs into that operation's completed event, which is raised only if a
' handler is attached.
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
        ''' Completion callback for asynchronous IdentityCheckResultList calls. It stays Nothing
        ''' until the first async call, then is reused by later calls on this proxy instance.
        ''' InvokeAsync runs it through the SynchronizationContext captured when the call started,
        ''' so in a UI application the completed event fires on the thread that began the call.
        ''' </summary>
        Private IdentityCheckResultListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily built callback for IdentityCheckResultInsert, which has no result to report.
        ''' </summary>
        Private IdentityCheckResultInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for SaleOrderValidateForDuplicateData completions.
        ''' </summary>
        Private SaleOrderValidateForDuplicateDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for SaleOrderURUCheck completions.
        ''' </summary>
        Private SaleOrderURUCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for ChangeSaleEmployee completions.
        ''' </summary>
        Private ChangeSaleEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for ChangeSaleAdmin completions.
        ''' </summary>
        Private ChangeSaleAdminOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for WebSaleImportDetailsList completions.
        ''' </summary>
        Private WebSaleImportDetailsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for ProcessWebSales completions.
        ''' </summary>
        Private ProcessWebSalesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for WebSaleImportAllInsert completions.
        ''' </summary>
        Private WebSaleImportAllInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for SaleOrderList completions.
        ''' </summary>
        Private SaleOrderListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for SaleOrderListByDealer completions.
        ''' </summary>
        Private SaleOrderListByDealerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily built callback for SaleOrderDetailList completions.
        ''' </summary>
        Private SaleOrderDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IdentityCheckResultList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IdentityCheckResultList(ByVal customerID As Integer, ByVal IdentityCheckResultID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the server replies, and a SOAP fault surfaces as a thrown
            ' SoapException. The string must equal this method's own name, because Invoke looks
            ' the method up by that name to read its SOAP attribute and parameter list. The
            ' parameter names become the XML element names, so renaming one changes the request
            ' the server receives.
            Dim results() As Object = Me.Invoke("IdentityCheckResultList", New Object() {customerID, IdentityCheckResultID, SaleOrderID, strDealerCode})
            ' The results array holds the return value followed by any out parameters. There are
            ' none here, so index 0 is the whole answer. A nil DataSet in the reply comes back as
            ' Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IdentityCheckResultListAsync(ByVal customerID As Integer, ByVal IdentityCheckResultID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            ' With Nothing as userState, a handler cannot tell overlapping IdentityCheckResultList
            ' calls apart by their UserState.
            Me.IdentityCheckResultListAsync(customerID, IdentityCheckResultID, SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IdentityCheckResultListAsync(ByVal customerID As Integer, ByVal IdentityCheckResultID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on first use, so a proxy used only synchronously never
            ' allocates it. Later calls reuse the same instance.
            If (Me.IdentityCheckResultListOperationCompleted Is Nothing) Then
                Me.IdentityCheckResultListOperationCompleted = AddressOf Me.OnIdentityCheckResultListOperationCompleted
            End If
            ' Returns at once. The array must keep the same order as the blocking call, since
            ' InvokeAsync serializes it against that method's parameter list.
            Me.InvokeAsync("IdentityCheckResultList", New Object() {customerID, IdentityCheckResultID, SaleOrderID, strDealerCode}, Me.IdentityCheckResultListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion from InvokeAsync and republishes it as the typed
        ''' IdentityCheckResultListCompleted event.
        ''' </summary>
        Private Sub OnIdentityCheckResultListOperationCompleted(ByVal arg As Object)
            ' IdentityCheckResultListCompletedEvent is the hidden backing delegate that VB creates
            ' for the IdentityCheckResultListCompleted event. When no handler is attached, nothing
            ' is raised and the result, including any error, is discarded.
            If (Not (Me.IdentityCheckResultListCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes InvokeCompletedEventArgs as the
                ' callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the reply values, the error (Nothing on success), the cancellation flag
                ' and the caller's userState into the operation's own args type.
                RaiseEvent IdentityCheckResultListCompleted(Me, New IdentityCheckResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IdentityCheckResultInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub IdentityCheckResultInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' The reply array is not read because the operation returns nothing, so success means
            ' only that no exception was thrown. The DataSet is written into the request body as
            ' XML carrying its schema and rows.
            Me.Invoke("IdentityCheckResultInsert", New Object() {ds, strDealerCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IdentityCheckResultInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, so concurrent inserts share no distinguishing
            ' token.
            Me.IdentityCheckResultInsertAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IdentityCheckResultInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once per proxy and then reused.
            If (Me.IdentityCheckResultInsertOperationCompleted Is Nothing) Then
                Me.IdentityCheckResultInsertOperationCompleted = AddressOf Me.OnIdentityCheckResultInsertOperationCompleted
            End If
            ' Starts the insert without waiting. Any server error is delivered later through the
            ' event's Error property instead of being thrown here.
            Me.InvokeAsync("IdentityCheckResultInsert", New Object() {ds, strDealerCode}, Me.IdentityCheckResultInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for IdentityCheckResultInsert, which has no typed result to pass on.
        ''' </summary>
        Private Sub OnIdentityCheckResultInsertOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached, so a failed insert with no
            ' handler leaves no trace.
            If (Not (Me.IdentityCheckResultInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is enough because there is no result, and
                ' invokeArgs.Results is dropped. Handlers need to check Error themselves.
                RaiseEvent IdentityCheckResultInsertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderValidateForDuplicateData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderValidateForDuplicateData(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal customerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order here is ds, SaleOrderID, customerID, strDealerCode, unlike
            ' IdentityCheckResultList, which starts with customerID. Swapping the two Integer IDs
            ' in this array would still compile, but a call with SaleOrderID 15 and customerID 7
            ' would then send 7 under the SaleOrderID element and 15 under customerID.
            Dim results() As Object = Me.Invoke("SaleOrderValidateForDuplicateData", New Object() {ds, SaleOrderID, customerID, strDealerCode})
            ' Index 0 is the DataSet the server returns. Its tables are the caller's only view of
            ' the outcome unless an exception was thrown.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderValidateForDuplicateDataAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal customerID As Integer, ByVal strDealerCode As String)
            ' Delegates to the full overload with a Nothing userState.
            Me.SaleOrderValidateForDuplicateDataAsync(ds, SaleOrderID, customerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderValidateForDuplicateDataAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal customerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached on first async use so repeated calls share one callback.
            If (Me.SaleOrderValidateForDuplicateDataOperationCompleted Is Nothing) Then
                Me.SaleOrderValidateForDuplicateDataOperationCompleted = AddressOf Me.OnSaleOrderValidateForDuplicateDataOperationCompleted
            End If
            ' The arguments go into the array in the same order as the blocking method's
            ' parameters, which InvokeAsync uses to name the XML elements.
            Me.InvokeAsync("SaleOrderValidateForDuplicateData", New Object() {ds, SaleOrderID, customerID, strDealerCode}, Me.SaleOrderValidateForDuplicateDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion into SaleOrderValidateForDuplicateDataCompleted when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderValidateForDuplicateDataOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field, so no args object is built when nobody
            ' listens.
            If (Not (Me.SaleOrderValidateForDuplicateDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged into the typed
                ' args.
                RaiseEvent SaleOrderValidateForDuplicateDataCompleted(Me, New SaleOrderValidateForDuplicateDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderURUCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderURUCheck(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal ChannelID As Integer, ByVal SaleValue As Decimal, ByVal strDealerCode As String) As System.Data.DataSet
            ' SaleValue is a Decimal and is written as xsd:decimal text. For example, 1999.95D
            ' travels as 1999.95 with no binary floating-point rounding. ChannelID sits between
            ' SaleOrderID and SaleValue, and the array order must match.
            Dim results() As Object = Me.Invoke("SaleOrderURUCheck", New Object() {ds, SaleOrderID, ChannelID, SaleValue, strDealerCode})
            ' The server's DataSet answer is the first and only entry in results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderURUCheckAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal ChannelID As Integer, ByVal SaleValue As Decimal, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.SaleOrderURUCheckAsync(ds, SaleOrderID, ChannelID, SaleValue, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderURUCheckAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal ChannelID As Integer, ByVal SaleValue As Decimal, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built lazily and kept for later SaleOrderURUCheck calls.
            If (Me.SaleOrderURUCheckOperationCompleted Is Nothing) Then
                Me.SaleOrderURUCheckOperationCompleted = AddressOf Me.OnSaleOrderURUCheckOperationCompleted
            End If
            ' Serializes the same five values as the blocking call, including the Decimal, and
            ' returns immediately.
            Me.InvokeAsync("SaleOrderURUCheck", New Object() {ds, SaleOrderID, ChannelID, SaleValue, strDealerCode}, Me.SaleOrderURUCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes the asynchronous SaleOrderURUCheck reply as its typed completed event.
        ''' </summary>
        Private Sub OnSaleOrderURUCheckOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply and any error are dropped.
            If (Not (Me.SaleOrderURUCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the untouched Results array together with the error,
                ' cancellation and state values.
                RaiseEvent SaleOrderURUCheckCompleted(Me, New SaleOrderURUCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangeSaleEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeSaleEmployee(ByVal SaleOrderID As Integer, ByVal SaleEmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String) As Boolean
            ' The dealer code parameter is named DealerCode here rather than strDealerCode, and
            ' that name becomes the request element, so it has to match what the server expects.
            Dim results() As Object = Me.Invoke("ChangeSaleEmployee", New Object() {SaleOrderID, SaleEmployeeID, UpdatedEmployeeID, DealerCode})
            ' The first reply value is converted to Boolean. With Option Strict Off, CType on a
            ' Nothing value gives False instead of throwing, so a missing value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangeSaleEmployeeAsync(ByVal SaleOrderID As Integer, ByVal SaleEmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String)
            ' Supplies Nothing as userState to the full overload.
            Me.ChangeSaleEmployeeAsync(SaleOrderID, SaleEmployeeID, UpdatedEmployeeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangeSaleEmployeeAsync(ByVal SaleOrderID As Integer, ByVal SaleEmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy, on the first asynchronous call.
            If (Me.ChangeSaleEmployeeOperationCompleted Is Nothing) Then
                Me.ChangeSaleEmployeeOperationCompleted = AddressOf Me.OnChangeSaleEmployeeOperationCompleted
            End If
            ' Sends the original and updated employee IDs in the same positions as the blocking
            ' method's parameters.
            Me.InvokeAsync("ChangeSaleEmployee", New Object() {SaleOrderID, SaleEmployeeID, UpdatedEmployeeID, DealerCode}, Me.ChangeSaleEmployeeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the InvokeCompletedEventArgs for ChangeSaleEmployee into its typed event.
        ''' </summary>
        Private Sub OnChangeSaleEmployeeOperationCompleted(ByVal arg As Object)
            ' The event is skipped entirely when no handler is attached.
            If (Not (Me.ChangeSaleEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside invokeArgs.Results, and the typed args wrap that
                ' array with Error, Cancelled and UserState.
                RaiseEvent ChangeSaleEmployeeCompleted(Me, New ChangeSaleEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangeSaleAdmin", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeSaleAdmin(ByVal SaleOrderID As Integer, ByVal SaleAdminEmployeeID As Integer, ByVal DealerCode As String) As Boolean
            ' Three values are sent: the order ID, the new admin's employee ID and DealerCode.
            ' Invoke matches them by position to this method's parameters.
            Dim results() As Object = Me.Invoke("ChangeSaleAdmin", New Object() {SaleOrderID, SaleAdminEmployeeID, DealerCode})
            ' A Nothing first value converts to False under Option Strict Off, so False does not
            ' by itself prove that the server answered no.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangeSaleAdminAsync(ByVal SaleOrderID As Integer, ByVal SaleAdminEmployeeID As Integer, ByVal DealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ChangeSaleAdminAsync(SaleOrderID, SaleAdminEmployeeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangeSaleAdminAsync(ByVal SaleOrderID As Integer, ByVal SaleAdminEmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The callback is cached on first use and reused afterwards.
            If (Me.ChangeSaleAdminOperationCompleted Is Nothing) Then
                Me.ChangeSaleAdminOperationCompleted = AddressOf Me.OnChangeSaleAdminOperationCompleted
            End If
            ' Non-blocking counterpart of ChangeSaleAdmin, using the same three-element argument
            ' order.
            Me.InvokeAsync("ChangeSaleAdmin", New Object() {SaleOrderID, SaleAdminEmployeeID, DealerCode}, Me.ChangeSaleAdminOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises ChangeSaleAdminCompleted.
        ''' </summary>
        Private Sub OnChangeSaleAdminOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached.
            If (Not (Me.ChangeSaleAdminCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results along with the error, cancellation flag
                ' and caller state.
                RaiseEvent ChangeSaleAdminCompleted(Me, New ChangeSaleAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WebSaleImportDetailsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WebSaleImportDetailsList(ByVal id As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The first parameter is named id in lower case, and that exact spelling becomes the
            ' request element name.
            Dim results() As Object = Me.Invoke("WebSaleImportDetailsList", New Object() {id, strDealerCode})
            ' Returns the DataSet from the first reply value, which is Nothing if the server sent
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WebSaleImportDetailsListAsync(ByVal id As Integer, ByVal strDealerCode As String)
            ' Supplies a Nothing userState.
            Me.WebSaleImportDetailsListAsync(id, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WebSaleImportDetailsListAsync(ByVal id As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous request and reused after that.
            If (Me.WebSaleImportDetailsListOperationCompleted Is Nothing) Then
                Me.WebSaleImportDetailsListOperationCompleted = AddressOf Me.OnWebSaleImportDetailsListOperationCompleted
            End If
            ' Sends id and strDealerCode in signature order without waiting for the reply.
            Me.InvokeAsync("WebSaleImportDetailsList", New Object() {id, strDealerCode}, Me.WebSaleImportDetailsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises WebSaleImportDetailsListCompleted from the InvokeAsync completion.
        ''' </summary>
        Private Sub OnWebSaleImportDetailsListOperationCompleted(ByVal arg As Object)
            ' Skips event creation when there is no subscriber.
            If (Not (Me.WebSaleImportDetailsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through to the typed args.
                RaiseEvent WebSaleImportDetailsListCompleted(Me, New WebSaleImportDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessWebSales", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessWebSales(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As String
            ' This is the widest call here, with six arguments: the DataSet, four Integer IDs and
            ' the dealer code. Reordering the four Integers would still compile but would label
            ' each value with the wrong element.
            Dim results() As Object = Me.Invoke("ProcessWebSales", New Object() {ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode})
            ' The reply is a String, and CType leaves a Nothing value as Nothing, so callers need
            ' to allow for a null result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessWebSalesAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String)
            ' Forwards all six arguments with a Nothing userState.
            Me.ProcessWebSalesAsync(ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessWebSalesAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created only once per proxy.
            If (Me.ProcessWebSalesOperationCompleted Is Nothing) Then
                Me.ProcessWebSalesOperationCompleted = AddressOf Me.OnProcessWebSalesOperationCompleted
            End If
            ' The argument array mirrors the blocking call position for position.
            Me.InvokeAsync("ProcessWebSales", New Object() {ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode}, Me.ProcessWebSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the ProcessWebSales completion into its typed event.
        ''' </summary>
        Private Sub OnProcessWebSalesOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached, so the returned String is
            ' otherwise lost.
            If (Not (Me.ProcessWebSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw Results and status values into the typed args.
                RaiseEvent ProcessWebSalesCompleted(Me, New ProcessWebSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WebSaleImportAllInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WebSaleImportAllInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends a DataSet and receives a DataSet back. The returned object is a new instance
            ' built from the reply XML and is separate from ds.
            Dim results() As Object = Me.Invoke("WebSaleImportAllInsert", New Object() {ds, strDealerCode})
            ' Index 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WebSaleImportAllInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Delegates with Nothing as userState.
            Me.WebSaleImportAllInsertAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WebSaleImportAllInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached on the first asynchronous call.
            If (Me.WebSaleImportAllInsertOperationCompleted Is Nothing) Then
                Me.WebSaleImportAllInsertOperationCompleted = AddressOf Me.OnWebSaleImportAllInsertOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent, and the call returns before the
            ' reply arrives.
            Me.InvokeAsync("WebSaleImportAllInsert", New Object() {ds, strDealerCode}, Me.WebSaleImportAllInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises WebSaleImportAllInsertCompleted once the reply is received.
        ''' </summary>
        Private Sub OnWebSaleImportAllInsertOperationCompleted(ByVal arg As Object)
            ' No args are built and nothing is raised when no handler is attached.
            If (Not (Me.WebSaleImportAllInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass unchanged into the typed args.
                RaiseEvent WebSaleImportAllInsertCompleted(Me, New WebSaleImportAllInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the order ID and dealer code in that order, matching the parameter names
            ' iSaleOrderID and strDealerCode.
            Dim results() As Object = Me.Invoke("SaleOrderList", New Object() {iSaleOrderID, strDealerCode})
            ' Returns the first reply value as a DataSet, or Nothing if the server sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SaleOrderListAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built on first use and reused thereafter.
            If (Me.SaleOrderListOperationCompleted Is Nothing) Then
                Me.SaleOrderListOperationCompleted = AddressOf Me.OnSaleOrderListOperationCompleted
            End If
            ' Asynchronous form with the same two-element argument order.
            Me.InvokeAsync("SaleOrderList", New Object() {iSaleOrderID, strDealerCode}, Me.SaleOrderListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SaleOrderList.
        ''' </summary>
        Private Sub OnSaleOrderListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when subscribed.
            If (Not (Me.SaleOrderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw reply data in SaleOrderListCompletedEventArgs.
                RaiseEvent SaleOrderListCompleted(Me, New SaleOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderListByDealer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderListByDealer(ByVal iSaleOrderID As Integer, ByVal iDealerID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' StartDate and EndDate are written as xsd:dateTime. Whether a time-zone offset is
            ' included depends on each Date's Kind, so Local, Utc and Unspecified values can reach
            ' the server differently.
            Dim results() As Object = Me.Invoke("SaleOrderListByDealer", New Object() {iSaleOrderID, iDealerID, StartDate, EndDate, strDealerCode})
            ' The first reply value is the DataSet answer.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderListByDealerAsync(ByVal iSaleOrderID As Integer, ByVal iDealerID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String)
            ' Forwards all five arguments with Nothing as userState.
            Me.SaleOrderListByDealerAsync(iSaleOrderID, iDealerID, StartDate, EndDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderListByDealerAsync(ByVal iSaleOrderID As Integer, ByVal iDealerID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and kept.
            If (Me.SaleOrderListByDealerOperationCompleted Is Nothing) Then
                Me.SaleOrderListByDealerOperationCompleted = AddressOf Me.OnSaleOrderListByDealerOperationCompleted
            End If
            ' Keeps the same order as the blocking call: order ID, dealer ID, start date, end
            ' date, dealer code.
            Me.InvokeAsync("SaleOrderListByDealer", New Object() {iSaleOrderID, iDealerID, StartDate, EndDate, strDealerCode}, Me.SaleOrderListByDealerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the SaleOrderListByDealer completion into its typed event.
        ''' </summary>
        Private Sub OnSaleOrderListByDealerOperationCompleted(ByVal arg As Object)
            ' Without a handler, the reply is discarded.
            If (Not (Me.SaleOrderListByDealerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results and status values to the typed args.
                RaiseEvent SaleOrderListByDealerCompleted(Me, New SaleOrderListByDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDetailList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same two arguments as SaleOrderList under the same parameter names, but
            ' targets the SaleOrderDetailList server method through this string and the method's
            ' SOAP attribute.
            Dim results() As Object = Me.Invoke("SaleOrderDetailList", New Object() {iSaleOrderID, strDealerCode})
            ' Index 0 holds the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDetailListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as userState.
            Me.SaleOrderDetailListAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDetailListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is cached so that later calls reuse one delegate.
            If (Me.SaleOrderDetailListOperationCompleted Is Nothing) Then
                Me.SaleOrderDetailListOperationCompleted = AddressOf Me.OnSaleOrderDetailListOperationCompleted
            End If
            ' Starts the request and returns immediately, with arguments in signature order.
            Me.InvokeAsync("SaleOrderDetailList", New Object() {iSaleOrderID, strDealerCode}, Me.SaleOrderDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderDetailListCompleted from the InvokeAsync completion.
        ''' </summary>
        Private Sub OnSaleOrderDetailListOperationCompleted(ByVal arg As Object)
            ' The event is skipped when no handler is attached.
            If (Not (Me.SaleOrderDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed unchanged to the typed args.
                RaiseEvent SaleOrderDetailListCompleted(Me, New SaleOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
