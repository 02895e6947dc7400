' Sends a group of SOAP calls to a remote web service and returns their replies, as part of a
' client proxy class built on SoapHttpClientProtocol. The calls cover connection searches,
' suspended and back-ordered connection lists, and commission reconciliation. Each remote
' operation has the same shape: a blocking function packs its arguments into an object array in
' signature order, hands it to Invoke and casts the first returned value; an Async overload
' without user state forwards Nothing; the Async overload with user state lazily stores a
' completion callback in a per-operation delegate field and calls InvokeAsync. A private
' completion handler then turns the library's InvokeCompletedEventArgs into an operation-specific
' event. The delegate fields and events are instance state of the partial class, so each callback
' is created once per proxy and reused by later calls.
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
        Overloads Public Sub ConnectionViewSearchWithEmployeeAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean)
            ' Forwards all 24 search arguments unchanged with Nothing as the user state, so the
            ' completion event for a search started here reports Nothing as its UserState.
            Me.ConnectionViewSearchWithEmployeeAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, SaleOrderReferance, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, EmployeeID, iConStatusID, dtRenivalDateFrom, dtRenivalDateTo, SalePersonDealerManagerIDs, DealerCode, bShowAll, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Public Sub ConnectionViewSearchWithEmployeeAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean, ByVal userState As Object)
            ' Creates the completion delegate only on first use and keeps it in the field, so
            ' repeated searches on the same proxy instance reuse one callback instead of
            ' allocating a new one each time.
            If (Me.ConnectionViewSearchWithEmployeeOperationCompleted Is Nothing) Then
                Me.ConnectionViewSearchWithEmployeeOperationCompleted = AddressOf Me.OnConnectionViewSearchWithEmployeeOperationCompleted
            End If
            ' The array order must match the parameter order of the web method named by the
            ' string, because the protocol maps array positions to request elements by position.
            ' Swapping two Date arguments such as DateFrom and DateTo would send each under the
            ' other's name with no compile error. Date parameters cannot hold Nothing, so a date
            ' the caller leaves unset arrives as the Date default value rather than as a missing
            ' element.
            Me.InvokeAsync("ConnectionViewSearchWithEmployee", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, SaleOrderReferance, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, EmployeeID, iConStatusID, dtRenivalDateFrom, dtRenivalDateTo, SalePersonDealerManagerIDs, DealerCode, bShowAll}, Me.ConnectionViewSearchWithEmployeeOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnConnectionViewSearchWithEmployeeOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field that VB generates for the event. When no handler is
            ' subscribed, the argument is neither cast nor wrapped, and the finished call's
            ' results are dropped.
            If (Not (Me.ConnectionViewSearchWithEmployeeCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, so this cast
                ' holds for calls started through the Async method above. Results carries the
                ' deserialized return values, while Error is set instead when the call failed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike, so subscribers must look at
                ' the error and cancellation values carried here before using the results.
                RaiseEvent ConnectionViewSearchWithEmployeeCompleted(Me, New ConnectionViewSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuspendedConnectionListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendedConnectionListByte(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks the calling thread until the service answers. A SOAP fault returned by the
            ' server surfaces here as an exception rather than as a return value, and on success
            ' the returned array holds the web method's return value at index 0.
            Dim results() As Object = Me.Invoke("SuspendedConnectionListByte", New Object() {SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode})
            ' The XmlElement attribute with base64Binary on the return type makes the serializer
            ' read the response element as base64 text and decode it, so results(0) is already a
            ' Byte array. If results(0) is Nothing, CType returns Nothing rather than an empty
            ' array, so callers must check before reading its length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Sub SuspendedConnectionListByteAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String)
            ' Same six filters as the blocking call, forwarded with Nothing as the user state.
            Me.SuspendedConnectionListByteAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub SuspendedConnectionListByteAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so the completion of this call can only
            ' reach its own handler and never raises another operation's event.
            If (Me.SuspendedConnectionListByteOperationCompleted Is Nothing) Then
                Me.SuspendedConnectionListByteOperationCompleted = AddressOf Me.OnSuspendedConnectionListByteOperationCompleted
            End If
            ' Starts the request without blocking. When the response arrives, the stored delegate
            ' routes it to OnSuspendedConnectionListByteOperationCompleted, and userState is
            ' carried back unchanged.
            Me.InvokeAsync("SuspendedConnectionListByte", New Object() {SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode}, Me.SuspendedConnectionListByteOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSuspendedConnectionListByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuspendedConnectionListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion arguments keep Error and Cancelled next to the results, so a
                ' failed byte-list request still raises this event rather than throwing on the
                ' caller's thread.
                RaiseEvent SuspendedConnectionListByteCompleted(Me, New SuspendedConnectionListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BackorderProductsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BackorderProductsList(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same six filters as the suspended-connection calls but names a different
            ' remote method. This string, the one in the Async overload and the action in the
            ' attribute must all refer to the same operation.
            Dim results() As Object = Me.Invoke("BackorderProductsList", New Object() {SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode})
            ' The DataSet is rebuilt from the XML in the response. A Nothing in results(0) comes
            ' back as Nothing, and a value of any other type makes CType throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Sub BackorderProductsListAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String)
            ' Passes Nothing as the user state, so handlers of the completion event cannot tell
            ' back-order requests started through this overload apart by state.
            Me.BackorderProductsListAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub BackorderProductsListAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the back-order completion handler once per proxy instance; later calls
            ' reuse the same delegate.
            If (Me.BackorderProductsListOperationCompleted Is Nothing) Then
                Me.BackorderProductsListOperationCompleted = AddressOf Me.OnBackorderProductsListOperationCompleted
            End If
            ' The argument order here must stay identical to the blocking BackorderProductsList
            ' call, since both send the same positional array to the same remote method.
            Me.InvokeAsync("BackorderProductsList", New Object() {SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode}, Me.BackorderProductsListOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnBackorderProductsListOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody listens for the back-order result.
            If (Not (Me.BackorderProductsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BackorderProductsListCompleted(Me, New BackorderProductsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuspendedConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendedConnectionList(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the same request as SuspendedConnectionListByte but asks the remote method
            ' that answers with a DataSet. The two calls differ only in the method name and in how
            ' results(0) is converted.
            Dim results() As Object = Me.Invoke("SuspendedConnectionList", New Object() {SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode})
            ' Unlike the byte variant, the table structure arrives already parsed, so no base64
            ' decoding takes place here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Sub SuspendedConnectionListAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String)
            ' Forwards the six filters with Nothing as the user state.
            Me.SuspendedConnectionListAsync(SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub SuspendedConnectionListAsync(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SuspendedConnectionListOperationCompleted Is Nothing) Then
                Me.SuspendedConnectionListOperationCompleted = AddressOf Me.OnSuspendedConnectionListOperationCompleted
            End If
            ' Starts the DataSet request without blocking. The reply reaches
            ' OnSuspendedConnectionListOperationCompleted through the delegate field set just
            ' above.
            Me.InvokeAsync("SuspendedConnectionList", New Object() {SaleOrderRef, Customer, ChannelID, PhoneNo, ConnectionReferance, strDealerCode}, Me.SuspendedConnectionListOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSuspendedConnectionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuspendedConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the operation's own event args type so subscribers
                ' of this event receive only suspended-connection results.
                RaiseEvent SuspendedConnectionListCompleted(Me, New SuspendedConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationExpectedPaid", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationExpectedPaid(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object
            ' The whole iConnectionIDs array goes as one argument in position 0, so several
            ' connections are marked as expected-paid in a single request together with one
            ' commission statement ID and one payment reference.
            Dim results() As Object = Me.Invoke("ReconciliationExpectedPaid", New Object() {iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode})
            ' The return type is Object, so results(0) is handed back without a cast. The caller
            ' must check and convert whatever type the serializer produced.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Sub ReconciliationExpectedPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards all six arguments, including the connection ID array, with Nothing as the
            ' user state.
            Me.ReconciliationExpectedPaidAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ReconciliationExpectedPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationExpectedPaidOperationCompleted Is Nothing) Then
                Me.ReconciliationExpectedPaidOperationCompleted = AddressOf Me.OnReconciliationExpectedPaidOperationCompleted
            End If
            ' Sends the same positional array as the blocking call; changing the order in one
            ' place but not the other would make the two paths send different requests.
            Me.InvokeAsync("ReconciliationExpectedPaid", New Object() {iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode}, Me.ReconciliationExpectedPaidOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnReconciliationExpectedPaidOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationExpectedPaidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised after the asynchronous expected-paid request ends, whether it succeeded
                ' or not.
                RaiseEvent ReconciliationExpectedPaidCompleted(Me, New ReconciliationExpectedPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationFullyPaid", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationFullyPaid(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object
            ' Has the same parameters and array layout as ReconciliationExpectedPaid; only the
            ' method name string differs. Copying a line between the two without changing that
            ' string would call the other operation.
            Dim results() As Object = Me.Invoke("ReconciliationFullyPaid", New Object() {iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode})
            ' Returned uncast as Object, just as in the expected-paid call.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Sub ReconciliationFullyPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.ReconciliationFullyPaidAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ReconciliationFullyPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationFullyPaidOperationCompleted Is Nothing) Then
                Me.ReconciliationFullyPaidOperationCompleted = AddressOf Me.OnReconciliationFullyPaidOperationCompleted
            End If
            ' The completion of a fully-paid request is routed only to
            ' OnReconciliationFullyPaidOperationCompleted, through its own delegate field.
            Me.InvokeAsync("ReconciliationFullyPaid", New Object() {iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, strDealerCode}, Me.ReconciliationFullyPaidOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnReconciliationFullyPaidOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationFullyPaidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes through the results, error, cancellation flag and user state from the
                ' finished request.
                RaiseEvent ReconciliationFullyPaidCompleted(Me, New ReconciliationFullyPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationMarkUnderPaid", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationMarkUnderPaid(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object
            ' Sends four elements only: no commission statement ID or payment reference is part of
            ' this request, so the array must not be padded to match the other reconciliation
            ' calls.
            Dim results() As Object = Me.Invoke("ReconciliationMarkUnderPaid", New Object() {iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode})
            ' Returned uncast as Object; callers convert it themselves.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Sub ReconciliationMarkUnderPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards the four arguments with Nothing as the user state.
            Me.ReconciliationMarkUnderPaidAsync(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ReconciliationMarkUnderPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationMarkUnderPaidOperationCompleted Is Nothing) Then
                Me.ReconciliationMarkUnderPaidOperationCompleted = AddressOf Me.OnReconciliationMarkUnderPaidOperationCompleted
            End If
            ' Positional array of four values, matching the blocking ReconciliationMarkUnderPaid
            ' call element for element.
            Me.InvokeAsync("ReconciliationMarkUnderPaid", New Object() {iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode}, Me.ReconciliationMarkUnderPaidOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnReconciliationMarkUnderPaidOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationMarkUnderPaidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for every finished mark-under-paid request while a handler is attached.
                RaiseEvent ReconciliationMarkUnderPaidCompleted(Me, New ReconciliationMarkUnderPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationConnectionList(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Requests the reconciliation list for a single connection ID, scoped by dealer code.
            Dim results() As Object = Me.Invoke("ReconciliationConnectionList", New Object() {iConnectionID, strDealerCode})
            ' Same conversion rule as the other DataSet calls: Nothing stays Nothing and a wrong
            ' type throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Sub ReconciliationConnectionListAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.ReconciliationConnectionListAsync(iConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ReconciliationConnectionListAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationConnectionListOperationCompleted Is Nothing) Then
                Me.ReconciliationConnectionListOperationCompleted = AddressOf Me.OnReconciliationConnectionListOperationCompleted
            End If
            ' Two-element array in the order ID, dealer code, matching the blocking call.
            Me.InvokeAsync("ReconciliationConnectionList", New Object() {iConnectionID, strDealerCode}, Me.ReconciliationConnectionListOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnReconciliationConnectionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the operation's own event args type.
                RaiseEvent ReconciliationConnectionListCompleted(Me, New ReconciliationConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentElementDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationPaymentElementDetailList(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Adds a service provider ID and a cut-off Date to the connection ID. As a value type,
            ' the Date always travels as a concrete value, even when the caller passes Nothing.
            Dim results() As Object = Me.Invoke("ReconciliationPaymentElementDetailList", New Object() {iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode})
            ' Converts the reply to a DataSet with the same Nothing and wrong-type behaviour as
            ' the other list calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Sub ReconciliationPaymentElementDetailListAsync(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String)
            ' Forwards the four arguments with Nothing as the user state.
            Me.ReconciliationPaymentElementDetailListAsync(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ReconciliationPaymentElementDetailListAsync(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationPaymentElementDetailListOperationCompleted Is Nothing) Then
                Me.ReconciliationPaymentElementDetailListOperationCompleted = AddressOf Me.OnReconciliationPaymentElementDetailListOperationCompleted
            End If
            ' The array order is connection ID, service provider ID, cut-off date, dealer code,
            ' the same as in the blocking call.
            Me.InvokeAsync("ReconciliationPaymentElementDetailList", New Object() {iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode}, Me.ReconciliationPaymentElementDetailListOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnReconciliationPaymentElementDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationPaymentElementDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for the detail list whether the call succeeded, failed or was cancelled.
                RaiseEvent ReconciliationPaymentElementDetailListCompleted(Me, New ReconciliationPaymentElementDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentElementDetailLis" & _ 
            "tForDisplay", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationPaymentElementDetailListForDisplay(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The action string in the attribute is split over two lines with &, but the name
            ' passed to Invoke must match this function's name exactly, so it is written here as
            ' one unbroken string.
            Dim results() As Object = Me.Invoke("ReconciliationPaymentElementDetailListForDisplay", New Object() {iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode})
            ' Same conversion as the non-display detail list; the two calls differ only in the
            ' remote method they name.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Sub ReconciliationPaymentElementDetailListForDisplayAsync(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.ReconciliationPaymentElementDetailListForDisplayAsync(iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ReconciliationPaymentElementDetailListForDisplayAsync(ByVal iConnectionID As Integer, ByVal iServiceProviderID As Integer, ByVal dCutOfDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationPaymentElementDetailListForDisplayOperationCompleted Is Nothing) Then
                Me.ReconciliationPaymentElementDetailListForDisplayOperationCompleted = AddressOf Me.OnReconciliationPaymentElementDetailListForDisplayOperationCompleted
            End If
            ' Starts the display variant without blocking. The reply goes to its own completion
            ' handler, not to the one for ReconciliationPaymentElementDetailList.
            Me.InvokeAsync("ReconciliationPaymentElementDetailListForDisplay", New Object() {iConnectionID, iServiceProviderID, dCutOfDate, strDealerCode}, Me.ReconciliationPaymentElementDetailListForDisplayOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnReconciliationPaymentElementDetailListForDisplayOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationPaymentElementDetailListForDisplayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation flag and user state through unchanged.
                RaiseEvent ReconciliationPaymentElementDetailListForDisplayCompleted(Me, New ReconciliationPaymentElementDetailListForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationConnectionDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationConnectionDetailList(ByVal iConnectionID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends a connection ID, a sale order ID and the dealer code as three positional
            ' elements.
            Dim results() As Object = Me.Invoke("ReconciliationConnectionDetailList", New Object() {iConnectionID, iSaleOrderID, strDealerCode})
            ' A Nothing reply comes back as Nothing, so callers must check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconciliationConnectionDetailListAsync(ByVal iConnectionID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards the three arguments with Nothing as the user state to the overload that
            ' also takes a state object.
            Me.ReconciliationConnectionDetailListAsync(iConnectionID, iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
