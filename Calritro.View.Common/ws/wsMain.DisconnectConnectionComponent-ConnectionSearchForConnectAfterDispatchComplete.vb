' Client-side SOAP proxy methods for connection operations on the wsMain web service:
' disconnecting a component, changing connection dates, viewing, searching and history, export
' lookups and export data, marking rows as exported, and searching after a dispatch. Each
' operation comes in up to three shapes. A blocking function hands its arguments to the base class
' Invoke and casts the first result. An asynchronous pair calls InvokeAsync with a completion
' callback that is built lazily and kept in a per-operation field. A private handler turns the
' base-class completion argument into a typed Completed event. Callers of the asynchronous forms
' must attach a handler to the matching Completed event before starting the call, because the
' outcome, including any error, reaches them only through that event.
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
        ''' Completion callback for the InitialisationRetailSecondaryList asynchronous call. It
        ''' copies Results, Error, Cancelled and UserState unchanged into the typed event argument,
        ''' so a failed call reaches subscribers as a non-Nothing Error rather than as a thrown
        ''' exception.
        ''' </summary>
        Private Sub OnInitialisationRetailSecondaryListOperationCompleted(ByVal arg As Object)
            ' The hidden backing field that VB creates for the event is Nothing when no handler is
            ' attached. In that case the completion, including any server error, is dropped
            ' without notice.
            If (Not (Me.InitialisationRetailSecondaryListCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class always passes an InvokeCompletedEventArgs
                ' to the callback it was given in InvokeAsync. Routing any other object here would
                ' fail with an InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InitialisationRetailSecondaryListCompleted(Me, New InitialisationRetailSecondaryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match the service contract
        ''' exactly. With Literal use and the Wrapped style, the four parameters are sent as child
        ''' elements of one element named after the operation. Renaming a parameter changes its
        ''' element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DisconnectConnectionComponent", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DisconnectConnectionComponent(ByVal ReturnOrderID As Integer, ByVal ConnectionID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke blocks the calling thread until the reply arrives. The name string must equal
            ' this proxy method's own name, because the base class reads this method's attributes
            ' and parameter list by that name. A SOAP fault or transport failure is thrown to the
            ' caller instead of being returned as False.
            Dim results() As Object = Me.Invoke("DisconnectConnectionComponent", New Object() {ReturnOrderID, ConnectionID, UpdatedEmployeeID, strDealerCode})
            ' Element 0 of the results array holds the web method's return value. Any ByRef
            ' parameters would follow it, but this operation has none.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. Callers who start several
        ''' overlapping calls should use the other overload, so that each completion can be told
        ''' apart.
        ''' </summary>
        Public Overloads Sub DisconnectConnectionComponentAsync(ByVal ReturnOrderID As Integer, ByVal ConnectionID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String)
            Me.DisconnectConnectionComponentAsync(ReturnOrderID, ConnectionID, UpdatedEmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DisconnectConnectionComponentAsync(ByVal ReturnOrderID As Integer, ByVal ConnectionID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The SendOrPostCallback is created only on the first asynchronous call and then
            ' reused. Every later call of this operation shares the same callback instance and the
            ' same Completed event.
            If (Me.DisconnectConnectionComponentOperationCompleted Is Nothing) Then
                Me.DisconnectConnectionComponentOperationCompleted = AddressOf Me.OnDisconnectConnectionComponentOperationCompleted
            End If
            ' InvokeAsync returns at once. The result arrives through the callback, and userState
            ' is carried through unchanged so it can be read back from the event argument.
            Me.InvokeAsync("DisconnectConnectionComponent", New Object() {ReturnOrderID, ConnectionID, UpdatedEmployeeID, strDealerCode}, Me.DisconnectConnectionComponentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DisconnectConnectionComponentCompleted. The Boolean outcome stays inside the
        ''' results array that is passed to the typed event argument.
        ''' </summary>
        Private Sub OnDisconnectConnectionComponentOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply is discarded, so a disconnect started asynchronously
            ' without a handler gives the caller no confirmation of success or failure.
            If (Not (Me.DisconnectConnectionComponentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DisconnectConnectionComponentCompleted(Me, New DisconnectConnectionComponentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and namespaces here follow the same scheme as the other operations, with the
        ''' operation name appended to the service namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDateChange", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDateChange(ByVal ConnectionID As Integer, ByVal Activateddate As Date, ByVal RenewalDate As Date, ByVal strDealerCode As String) As Boolean
            ' Date is a value type, so neither date can be Nothing. A Date left unset holds its
            ' default value and is serialized and sent like any other date.
            Dim results() As Object = Me.Invoke("ConnectionDateChange", New Object() {ConnectionID, Activateddate, RenewalDate, strDealerCode})
            ' The server's Boolean reply is returned as is. Transport or SOAP failures surface as
            ' exceptions, not as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ConnectionDateChangeAsync(ByVal ConnectionID As Integer, ByVal Activateddate As Date, ByVal RenewalDate As Date, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state to the five-argument overload below.
            Me.ConnectionDateChangeAsync(ConnectionID, Activateddate, RenewalDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDateChangeAsync(ByVal ConnectionID As Integer, ByVal Activateddate As Date, ByVal RenewalDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built lazily on the first call, the same pattern used by every
            ' asynchronous operation in the class.
            If (Me.ConnectionDateChangeOperationCompleted Is Nothing) Then
                Me.ConnectionDateChangeOperationCompleted = AddressOf Me.OnConnectionDateChangeOperationCompleted
            End If
            ' The argument array order must match the parameter order of ConnectionDateChange,
            ' because the base class maps the values to elements by position.
            Me.InvokeAsync("ConnectionDateChange", New Object() {ConnectionID, Activateddate, RenewalDate, strDealerCode}, Me.ConnectionDateChangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionDateChangeCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnConnectionDateChangeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionDateChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDateChangeCompleted(Me, New ConnectionDateChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the methods that carry this header attribute (ConnectionViewList,
        ''' ConnectionViewSearch and ConnectionSearchForConnectAfterDispatchComplete) send the SOAP
        ''' header. Its value is read from the member named cCalritroAuthenticationValue at call
        ''' time, so that member has to be set before calling. The other methods send no header and
        ''' rely only on strDealerCode in the body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionViewList(ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The connection identifier, the dealer-price flag and the dealer code go in the body.
            ' The value of cCalritroAuthenticationValue goes in the header.
            Dim results() As Object = Me.Invoke("ConnectionViewList", New Object() {iConnectionID, bUseDealerPriceAsCost, strDealerCode})
            ' The reply is deserialized into a DataSet. If the response element is empty, CType of
            ' Nothing yields Nothing, so callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionViewListAsync(ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionViewListAsync(iConnectionID, bUseDealerPriceAsCost, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionViewListAsync(ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the shared completion callback for ConnectionViewList.
            If (Me.ConnectionViewListOperationCompleted Is Nothing) Then
                Me.ConnectionViewListOperationCompleted = AddressOf Me.OnConnectionViewListOperationCompleted
            End If
            ' The header value is read when the request is serialized, so changing
            ' cCalritroAuthenticationValue between starting and completing the call does not
            ' affect a request that has already been sent.
            Me.InvokeAsync("ConnectionViewList", New Object() {iConnectionID, bUseDealerPriceAsCost, strDealerCode}, Me.ConnectionViewListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionViewListCompleted. Its event argument wraps the DataSet result, the
        ''' error and the cancellation state.
        ''' </summary>
        Private Sub OnConnectionViewListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionViewListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionViewListCompleted(Me, New ConnectionViewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This search also sends the authentication header from the same member as
        ''' ConnectionViewList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionViewSearch(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String) As System.Data.DataSet
            ' The seventeen values are matched to parameters by position. Swapping DateFrom and
            ' DateTo in this array would still compile, since both are Date, but the server would
            ' receive the end date in the DateFrom element and the start date in DateTo. The array
            ' must therefore stay in exact step with the signature.
            Dim results() As Object = Me.Invoke("ConnectionViewSearch", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, DealerCode})
            ' Returns the search result DataSet, or Nothing when the response element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionViewSearchAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String)
            ' Passes all seventeen arguments unchanged and adds a Nothing user state.
            Me.ConnectionViewSearchAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, DealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionViewSearchAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once for this search operation.
            If (Me.ConnectionViewSearchOperationCompleted Is Nothing) Then
                Me.ConnectionViewSearchOperationCompleted = AddressOf Me.OnConnectionViewSearchOperationCompleted
            End If
            ' This array is built separately from the one in the blocking method. Any change to
            ' the parameter list must be made in both places, in the same order.
            Me.InvokeAsync("ConnectionViewSearch", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, DealerCode}, Me.ConnectionViewSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionViewSearchCompleted, which carries the DataSet inside the results
        ''' array.
        ''' </summary>
        Private Sub OnConnectionViewSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionViewSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionViewSearchCompleted(Me, New ConnectionViewSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' History lookup needs no authentication header. Only the connection identifier and the
        ''' dealer code go in the body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewHistory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionViewHistory(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the history DataSet arrives.
            Dim results() As Object = Me.Invoke("ConnectionViewHistory", New Object() {iConnectionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionViewHistoryAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionViewHistoryAsync(iConnectionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionViewHistoryAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once.
            If (Me.ConnectionViewHistoryOperationCompleted Is Nothing) Then
                Me.ConnectionViewHistoryOperationCompleted = AddressOf Me.OnConnectionViewHistoryOperationCompleted
            End If
            ' Starts the history request without blocking the caller.
            Me.InvokeAsync("ConnectionViewHistory", New Object() {iConnectionID, strDealerCode}, Me.ConnectionViewHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionViewHistoryCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnConnectionViewHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionViewHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionViewHistoryCompleted(Me, New ConnectionViewHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionExportLoadLookups", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionExportLoadLookups(ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes only the dealer code. The lookup data comes back as a DataSet whose tables are
            ' defined by the server.
            Dim results() As Object = Me.Invoke("ConnectionExportLoadLookups", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionExportLoadLookupsAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionExportLoadLookupsAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionExportLoadLookupsAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once.
            If (Me.ConnectionExportLoadLookupsOperationCompleted Is Nothing) Then
                Me.ConnectionExportLoadLookupsOperationCompleted = AddressOf Me.OnConnectionExportLoadLookupsOperationCompleted
            End If
            ' Starts the lookup request without blocking the caller.
            Me.InvokeAsync("ConnectionExportLoadLookups", New Object() {strDealerCode}, Me.ConnectionExportLoadLookupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionExportLoadLookupsCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnConnectionExportLoadLookupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionExportLoadLookupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionExportLoadLookupsCompleted(Me, New ConnectionExportLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDetailsForExporting", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDetailsForExporting(ByVal NetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Network, service provider, date range, export status and dealer code are sent
            ' positionally, in signature order. The server's DataSet is returned as is.
            Dim results() As Object = Me.Invoke("ConnectionDetailsForExporting", New Object() {NetworkID, iServiceProviderID, dDateFrom, dDateTo, iExportingStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDetailsForExportingAsync(ByVal NetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionDetailsForExportingAsync(NetworkID, iServiceProviderID, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDetailsForExportingAsync(ByVal NetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once.
            If (Me.ConnectionDetailsForExportingOperationCompleted Is Nothing) Then
                Me.ConnectionDetailsForExportingOperationCompleted = AddressOf Me.OnConnectionDetailsForExportingOperationCompleted
            End If
            ' The array repeats the signature order of the blocking method and must be kept in
            ' step with it.
            Me.InvokeAsync("ConnectionDetailsForExporting", New Object() {NetworkID, iServiceProviderID, dDateFrom, dDateTo, iExportingStatusID, strDealerCode}, Me.ConnectionDetailsForExportingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionDetailsForExportingCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnConnectionDetailsForExportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionDetailsForExportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDetailsForExportingCompleted(Me, New ConnectionDetailsForExportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionComponentDetailsForExporting", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionComponentDetailsForExporting(ByVal iSupplierID As Integer, ByVal ConnectionIDList As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' ConnectionIDList is sent as a single string with no client-side splitting or
            ' checking. Whatever format the server expects must be produced by the caller.
            Dim results() As Object = Me.Invoke("ConnectionComponentDetailsForExporting", New Object() {iSupplierID, ConnectionIDList, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionComponentDetailsForExportingAsync(ByVal iSupplierID As Integer, ByVal ConnectionIDList As String, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionComponentDetailsForExportingAsync(iSupplierID, ConnectionIDList, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionComponentDetailsForExportingAsync(ByVal iSupplierID As Integer, ByVal ConnectionIDList As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once.
            If (Me.ConnectionComponentDetailsForExportingOperationCompleted Is Nothing) Then
                Me.ConnectionComponentDetailsForExportingOperationCompleted = AddressOf Me.OnConnectionComponentDetailsForExportingOperationCompleted
            End If
            ' Starts the component export request without blocking the caller.
            Me.InvokeAsync("ConnectionComponentDetailsForExporting", New Object() {iSupplierID, ConnectionIDList, strDealerCode}, Me.ConnectionComponentDetailsForExportingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionComponentDetailsForExportingCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnConnectionComponentDetailsForExportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionComponentDetailsForExportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionComponentDetailsForExportingCompleted(Me, New ConnectionComponentDetailsForExportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub, because the operation returns no value. Success is signalled only by Invoke
        ''' returning without an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionUpdateExportedFlag", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ConnectionUpdateExportedFlag(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' The DataSet is serialized into the request body together with the dealer code, and
            ' the empty results array is ignored.
            Me.Invoke("ConnectionUpdateExportedFlag", New Object() {ds, strDealerCode})
        End Sub
        
        Public Overloads Sub ConnectionUpdateExportedFlagAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionUpdateExportedFlagAsync(ds, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionUpdateExportedFlagAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion callback once.
            If (Me.ConnectionUpdateExportedFlagOperationCompleted Is Nothing) Then
                Me.ConnectionUpdateExportedFlagOperationCompleted = AddressOf Me.OnConnectionUpdateExportedFlagOperationCompleted
            End If
            ' Sends the DataSet without blocking the caller. Changes made to the DataSet before
            ' the request is serialized may or may not be included, so the caller should not
            ' modify it until completion.
            Me.InvokeAsync("ConnectionUpdateExportedFlag", New Object() {ds, strDealerCode}, Me.ConnectionUpdateExportedFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no return value to carry, this handler uses a plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnConnectionUpdateExportedFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionUpdateExportedFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancellation flag and the user state reach subscribers.
                ' There is no Results member to read.
                RaiseEvent ConnectionUpdateExportedFlagCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDetailsForDirectExporting", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDetailsForDirectExporting(ByVal NetworkID As Integer, ByVal sUserName As String, ByVal sPassword As String, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String, ByVal iFilterTables As Integer) As System.Data.DataSet
            ' The user name and password are sent as ordinary body elements, not in a SOAP header.
            ' iFilterTables is passed through as an integer, with no meaning applied on the
            ' client.
            Dim results() As Object = Me.Invoke("ConnectionDetailsForDirectExporting", New Object() {NetworkID, sUserName, sPassword, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, iFilterTables})
            ' Returns the export DataSet, or Nothing when the response element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDetailsForDirectExportingAsync(ByVal NetworkID As Integer, ByVal sUserName As String, ByVal sPassword As String, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String, ByVal iFilterTables As Integer)
            ' Forwards with a Nothing user state.
            Me.ConnectionDetailsForDirectExportingAsync(NetworkID, sUserName, sPassword, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, iFilterTables, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDetailsForDirectExportingAsync(ByVal NetworkID As Integer, ByVal sUserName As String, ByVal sPassword As String, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal iExportingStatusID As Integer, ByVal strDealerCode As String, ByVal iFilterTables As Integer, ByVal userState As Object)
            ' Creates the completion callback once.
            If (Me.ConnectionDetailsForDirectExportingOperationCompleted Is Nothing) Then
                Me.ConnectionDetailsForDirectExportingOperationCompleted = AddressOf Me.OnConnectionDetailsForDirectExportingOperationCompleted
            End If
            ' The eight values must stay in the same positional order as the blocking method's
            ' array.
            Me.InvokeAsync("ConnectionDetailsForDirectExporting", New Object() {NetworkID, sUserName, sPassword, dDateFrom, dDateTo, iExportingStatusID, strDealerCode, iFilterTables}, Me.ConnectionDetailsForDirectExportingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionDetailsForDirectExportingCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnConnectionDetailsForDirectExportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionDetailsForDirectExportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDetailsForDirectExportingCompleted(Me, New ConnectionDetailsForDirectExportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the third header-carrying method. cCalritroAuthenticationValue must be set
        ''' before calling it, just as for ConnectionViewList and ConnectionViewSearch.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearchForConnectAfterDispatchComplete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionSearchForConnectAfterDispatchComplete(ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' The six body values are matched by position. ConnectionStatusID and SiteID are both
            ' Integer, so swapping them here would compile but send each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("ConnectionSearchForConnectAfterDispatchComplete", New Object() {DespatchID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode})
            ' Returns the DataSet from the first result slot, or Nothing when the response element
            ' is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionSearchForConnectAfterDispatchCompleteAsync(ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String)
            ' Forwards all six arguments with a Nothing user state to the overload that takes
            ' userState, which is expected to follow the same lazy-callback and InvokeAsync
            ' pattern as the other operations.
            Me.ConnectionSearchForConnectAfterDispatchCompleteAsync(DespatchID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
