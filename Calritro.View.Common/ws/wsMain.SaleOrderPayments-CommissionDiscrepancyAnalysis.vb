' Wraps remote SOAP operations as methods of the wsMain client: sale-order payments and detail,
' sale-order connection lists, fulfilment-invoice searches, and commission-discrepancy summary and
' analysis. Each operation follows one path: a blocking function packs its arguments into an
' object array in parameter order, passes it to the base class Invoke under the operation name,
' and casts the first returned element to a DataSet or a byte array. A pair of Async subs starts
' the same call without blocking; the shorter overload supplies Nothing as user state, and the
' longer one stores a completion delegate in a per-operation field before calling InvokeAsync.
' When a call finishes, a private handler wraps the library's InvokeCompletedEventArgs in an
' operation-specific event-args object and raises the matching Completed event, but only when a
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
        ''' The attribute gives the SOAP action and wraps the parameters in one request element
        ''' named after the operation, with literal XML serialization. Invoke finds this metadata by
        ''' the method name passed as its first argument, so the function name and that string must
        ''' change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPayments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderPayments(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer) As System.Data.DataSet
            ' The array must list the arguments in signature order, because the serializer maps
            ' them by position to the parameter names. For example, dtDateFrom is element 0,
            ' strDealerCode element 8 and intStatusID element 9. Swapping two Integer IDs would
            ' still compile but would send each value under the other's element name. The call
            ' blocks until the response arrives, and a SOAP fault surfaces here as an exception.
            Dim results() As Object = Me.Invoke("SaleOrderPayments", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID})
            ' Element 0 holds the return value. Later elements would carry ByRef parameters, and
            ' this operation has none. If element 0 is Nothing, CType passes Nothing through, so
            ' callers should check the DataSet before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a user state of Nothing. Completion args for
        ''' calls started this way all report UserState as Nothing, so several outstanding calls
        ''' cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub SaleOrderPaymentsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer)
            Me.SaleOrderPaymentsAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderPaymentsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal userState As Object)
            ' The delegate field is filled on the first asynchronous call only. Every later
            ' SaleOrderPayments call reuses the same handler instead of creating a new delegate
            ' each time.
            If (Me.SaleOrderPaymentsOperationCompleted Is Nothing) Then
                Me.SaleOrderPaymentsOperationCompleted = AddressOf Me.OnSaleOrderPaymentsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response, an error or a cancellation arrives,
            ' the base class calls the stored delegate and hands userState back unchanged inside
            ' the completion arguments.
            Me.InvokeAsync("SaleOrderPayments", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID}, Me.SaleOrderPaymentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion as Object because the callback delegate type takes a single
        ''' Object argument.
        ''' </summary>
        Private Sub OnSaleOrderPaymentsOperationCompleted(ByVal arg As Object)
            ' SaleOrderPaymentsCompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. Not binds more loosely than Is, so this tests that at least
            ' one handler is attached. With no handler, the result, including any error, is
            ' dropped without notice.
            If (Not (Me.SaleOrderPaymentsCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class always passes an InvokeCompletedEventArgs
                ' to this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is forwarded as is, together with Error, Cancelled and
                ' UserState. Any unpacking of element 0 therefore happens in the event-args class,
                ' not here.
                RaiseEvent SaleOrderPaymentsCompleted(Me, New SaleOrderPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate SOAP action from SaleOrderPayments, so the server treats it as a
        ''' distinct operation even though the first ten parameters match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPaymentsAsApplicationType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderPaymentsAsApplicationType(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal intApplicationID As Integer) As System.Data.DataSet
            ' The array has eleven elements, one more than SaleOrderPayments. intApplicationID is
            ' appended last at index 10, after intStatusID at index 9, and must stay last to match
            ' the signature.
            Dim results() As Object = Me.Invoke("SaleOrderPaymentsAsApplicationType", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, intApplicationID})
            ' Same unpacking as SaleOrderPayments: element 0 is cast to a DataSet, and Nothing
            ' passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderPaymentsAsApplicationTypeAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal intApplicationID As Integer)
            ' Passes Nothing as user state and the other eleven arguments in their original order
            ' to the full overload.
            Me.SaleOrderPaymentsAsApplicationTypeAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, intApplicationID, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderPaymentsAsApplicationTypeAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal intApplicationID As Integer, ByVal userState As Object)
            ' The delegate is created only once per client instance and shared by all calls to
            ' this operation.
            If (Me.SaleOrderPaymentsAsApplicationTypeOperationCompleted Is Nothing) Then
                Me.SaleOrderPaymentsAsApplicationTypeOperationCompleted = AddressOf Me.OnSaleOrderPaymentsAsApplicationTypeOperationCompleted
            End If
            ' The operation name string must match the function above, since the asynchronous path
            ' uses the same method lookup as Invoke.
            Me.InvokeAsync("SaleOrderPaymentsAsApplicationType", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, intApplicationID}, Me.SaleOrderPaymentsAsApplicationTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderPaymentsAsApplicationTypeOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so results from an unobserved
            ' asynchronous call are discarded.
            If (Not (Me.SaleOrderPaymentsAsApplicationTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the results, so a handler must check them before
                ' using the result.
                RaiseEvent SaleOrderPaymentsAsApplicationTypeCompleted(Me, New SaleOrderPaymentsAsApplicationTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list is identical to SaleOrderPayments and only the action differs.
        ''' Calling the wrong one of the two still compiles and returns whatever the other operation
        ''' sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDetail(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer) As System.Data.DataSet
            ' Ten arguments in signature order, from dtDateFrom at index 0 to intStatusID at index
            ' 9.
            Dim results() As Object = Me.Invoke("SaleOrderDetail", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID})
            ' Nothing in element 0 becomes a Nothing DataSet rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderDetailAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer)
            ' The short overload adds only a Nothing user state.
            Me.SaleOrderDetailAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderDetailAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal intStatusID As Integer, ByVal userState As Object)
            ' The field is filled only on the first asynchronous call, then reused.
            If (Me.SaleOrderDetailOperationCompleted Is Nothing) Then
                Me.SaleOrderDetailOperationCompleted = AddressOf Me.OnSaleOrderDetailOperationCompleted
            End If
            ' Returns immediately; the completion reaches OnSaleOrderDetailOperationCompleted
            ' through the stored delegate.
            Me.InvokeAsync("SaleOrderDetail", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, intStatusID}, Me.SaleOrderDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDetailOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a subscriber exists.
            If (Not (Me.SaleOrderDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the library's completion data in the detail-specific args type before
                ' raising.
                RaiseEvent SaleOrderDetailCompleted(Me, New SaleOrderDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only three inputs: two integer identifiers and the dealer code string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderConnectionList(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, a call with iSaleOrderID 5, iConnectionID 0 and a dealer code sends a
            ' three-element array in that order.
            Dim results() As Object = Me.Invoke("SaleOrderConnectionList", New Object() {iSaleOrderID, iConnectionID, strDealerCode})
            ' The first result element is cast to a DataSet; no further elements are expected.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderConnectionListAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as user state.
            Me.SaleOrderConnectionListAsync(iSaleOrderID, iConnectionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderConnectionListAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy one-time setup of the completion delegate for this operation.
            If (Me.SaleOrderConnectionListOperationCompleted Is Nothing) Then
                Me.SaleOrderConnectionListOperationCompleted = AddressOf Me.OnSaleOrderConnectionListOperationCompleted
            End If
            ' The same three arguments as the blocking call, in the same order, plus the caller's
            ' state.
            Me.InvokeAsync("SaleOrderConnectionList", New Object() {iSaleOrderID, iConnectionID, strDealerCode}, Me.SaleOrderConnectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderConnectionListOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that no event is raised when nobody listens.
            If (Not (Me.SaleOrderConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancellation flag and user state into the connection-list
                ' args.
                RaiseEvent SaleOrderConnectionListCompleted(Me, New SaleOrderConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action is split across two literals joined with the ampersand. As a constant
        ''' expression it still forms a single string, and the joined text must equal the operation
        ''' name used below with no added characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderConnectionListForReconciliatio" & _
            "n", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderConnectionListForReconciliation(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same three arguments as SaleOrderConnectionList, but this sends them to a different
            ' operation.
            Dim results() As Object = Me.Invoke("SaleOrderConnectionListForReconciliation", New Object() {iSaleOrderID, iConnectionID, strDealerCode})
            ' Returns element 0 as a DataSet, or Nothing if the element is absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderConnectionListForReconciliationAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Supplies a Nothing user state to the full overload.
            Me.SaleOrderConnectionListForReconciliationAsync(iSaleOrderID, iConnectionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderConnectionListForReconciliationAsync(ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the shared completion delegate on first use only.
            If (Me.SaleOrderConnectionListForReconciliationOperationCompleted Is Nothing) Then
                Me.SaleOrderConnectionListForReconciliationOperationCompleted = AddressOf Me.OnSaleOrderConnectionListForReconciliationOperationCompleted
            End If
            ' userState comes back unchanged in the completion args, which lets callers match
            ' replies to requests.
            Me.InvokeAsync("SaleOrderConnectionListForReconciliation", New Object() {iSaleOrderID, iConnectionID, strDealerCode}, Me.SaleOrderConnectionListForReconciliationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderConnectionListForReconciliationOperationCompleted(ByVal arg As Object)
            ' Not applies after the Is test, so this is true only when a handler is attached.
            If (Not (Me.SaleOrderConnectionListForReconciliationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the reconciliation-specific Completed event with the forwarded completion
                ' data.
                RaiseEvent SaleOrderConnectionListForReconciliationCompleted(Me, New SaleOrderConnectionListForReconciliationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action name is again split across two joined literals and must read exactly as the
        ''' operation name passed to Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForPendingFulfilmentInvo" & _
            "ice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForPendingFulfilmentInvoice(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String) As System.Data.DataSet
            ' The four arguments go in signature order: stock site, the LogedInEmployeeID value,
            ' dealer code, then the SaleOrderRef string at index 3.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForPendingFulfilmentInvoice", New Object() {iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef})
            ' Same request as the Byte variant below, but the answer is read as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderSearchForPendingFulfilmentInvoiceAsync(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String)
            ' Forwards with Nothing as user state.
            Me.SaleOrderSearchForPendingFulfilmentInvoiceAsync(iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSearchForPendingFulfilmentInvoiceAsync(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String, ByVal userState As Object)
            ' The delegate field is created only on the first asynchronous call.
            If (Me.SaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted = AddressOf Me.OnSaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted
            End If
            ' Starts the call without blocking; completion goes through the stored delegate.
            Me.InvokeAsync("SaleOrderSearchForPendingFulfilmentInvoice", New Object() {iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef}, Me.SaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForPendingFulfilmentInvoiceOperationCompleted(ByVal arg As Object)
            ' No event is raised when there are no subscribers.
            If (Not (Me.SaleOrderSearchForPendingFulfilmentInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the pending-fulfilment args type.
                RaiseEvent SaleOrderSearchForPendingFulfilmentInvoiceCompleted(Me, New SaleOrderSearchForPendingFulfilmentInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return-value attribute makes the response element be read as base64 text and decoded
        ''' into the Byte array. Without it, the serializer would not treat the element as binary
        ''' data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForPendingFulfilmentInvo" & _
            "iceByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForPendingFulfilmentInvoiceByte(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The argument list and order are identical to
            ' SaleOrderSearchForPendingFulfilmentInvoice; only the operation name and the result
            ' type differ.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForPendingFulfilmentInvoiceByte", New Object() {iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef})
            ' Casts element 0 to a Byte array; a missing element yields Nothing, not an empty
            ' array.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String)
            ' The short overload passes Nothing as user state.
            Me.SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSearchForPendingFulfilmentInvoiceByteAsync(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String, ByVal userState As Object)
            ' One-time creation of the completion delegate for the Byte operation.
            If (Me.SaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted = AddressOf Me.OnSaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted
            End If
            ' The raw bytes arrive later inside the completion args, not as a return value.
            Me.InvokeAsync("SaleOrderSearchForPendingFulfilmentInvoiceByte", New Object() {iStockSiteID, LogedInEmployeeID, strDealerCode, SaleOrderRef}, Me.SaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForPendingFulfilmentInvoiceByteOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results array, which still holds the decoded bytes in element 0, to
                ' the Byte-specific args.
                RaiseEvent SaleOrderSearchForPendingFulfilmentInvoiceByteCompleted(Me, New SaleOrderSearchForPendingFulfilmentInvoiceByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by fulfilment order and stock site rather than by sale order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForFulfilmentInvoice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForFulfilmentInvoice(ByVal iFulfilmentOrderID As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three arguments in signature order: the fulfilment order ID at index 0, stock site
            ' at 1, dealer code at 2.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForFulfilmentInvoice", New Object() {iFulfilmentOrderID, iStockSiteID, strDealerCode})
            ' Element 0 is cast to a DataSet; Nothing passes through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderSearchForFulfilmentInvoiceAsync(ByVal iFulfilmentOrderID As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.SaleOrderSearchForFulfilmentInvoiceAsync(iFulfilmentOrderID, iStockSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSearchForFulfilmentInvoiceAsync(ByVal iFulfilmentOrderID As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and kept in the field.
            If (Me.SaleOrderSearchForFulfilmentInvoiceOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForFulfilmentInvoiceOperationCompleted = AddressOf Me.OnSaleOrderSearchForFulfilmentInvoiceOperationCompleted
            End If
            ' Non-blocking; the reply is delivered to
            ' OnSaleOrderSearchForFulfilmentInvoiceOperationCompleted.
            Me.InvokeAsync("SaleOrderSearchForFulfilmentInvoice", New Object() {iFulfilmentOrderID, iStockSiteID, strDealerCode}, Me.SaleOrderSearchForFulfilmentInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForFulfilmentInvoiceOperationCompleted(ByVal arg As Object)
            ' Raises only when the event has a handler.
            If (Not (Me.SaleOrderSearchForFulfilmentInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the fulfilment-invoice args from the library's completion data.
                RaiseEvent SaleOrderSearchForFulfilmentInvoiceCompleted(Me, New SaleOrderSearchForFulfilmentInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the commission-discrepancy operations, which are filtered by service provider,
        ''' network, channel and date range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionDiscrepancySummary", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionDiscrepancySummary(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The dates are sent as XML dateTime values including their time part, so a Date with
            ' no time set goes out as midnight. The dealer code is last, at index 5.
            Dim results() As Object = Me.Invoke("CommissionDiscrepancySummary", New Object() {iServiceProvider, iNetworkID, iChannelID, dFromDate, dToDate, strDealerCode})
            ' Returns the summary DataSet from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommissionDiscrepancySummaryAsync(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String)
            ' Passes Nothing as user state to the full overload.
            Me.CommissionDiscrepancySummaryAsync(iServiceProvider, iNetworkID, iChannelID, dFromDate, dToDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CommissionDiscrepancySummaryAsync(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created once and reused for later summary calls.
            If (Me.CommissionDiscrepancySummaryOperationCompleted Is Nothing) Then
                Me.CommissionDiscrepancySummaryOperationCompleted = AddressOf Me.OnCommissionDiscrepancySummaryOperationCompleted
            End If
            ' Six arguments in signature order, plus the caller's state, which comes back in the
            ' completion args.
            Me.InvokeAsync("CommissionDiscrepancySummary", New Object() {iServiceProvider, iNetworkID, iChannelID, dFromDate, dToDate, strDealerCode}, Me.CommissionDiscrepancySummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommissionDiscrepancySummaryOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field so results are raised only to attached handlers.
            If (Not (Me.CommissionDiscrepancySummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps results, error, cancellation and state in the summary-specific args.
                RaiseEvent CommissionDiscrepancySummaryCompleted(Me, New CommissionDiscrepancySummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends the summary's filters with a dealer ID and two string filters for connection
        ''' type and discrepancy type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionDiscrepancyAnalysis", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionDiscrepancyAnalysis(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal iDealerID As Integer, ByVal sConnectionType As String, ByVal sDiscrepancyType As String, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine arguments: iDealerID sits at index 3 between channel and the two strings,
            ' sConnectionType at 4, sDiscrepancyType at 5, then the two dates and the dealer code.
            ' This order differs from the summary call, so arguments cannot be reused by position.
            Dim results() As Object = Me.Invoke("CommissionDiscrepancyAnalysis", New Object() {iServiceProvider, iNetworkID, iChannelID, iDealerID, sConnectionType, sDiscrepancyType, dFromDate, dToDate, strDealerCode})
            ' Element 0 is cast to a DataSet, and Nothing passes through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommissionDiscrepancyAnalysisAsync(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal iDealerID As Integer, ByVal sConnectionType As String, ByVal sDiscrepancyType As String, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String)
            ' Supplies Nothing as user state, so completions of calls started here cannot be told
            ' apart by state.
            Me.CommissionDiscrepancyAnalysisAsync(iServiceProvider, iNetworkID, iChannelID, iDealerID, sConnectionType, sDiscrepancyType, dFromDate, dToDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CommissionDiscrepancyAnalysisAsync(ByVal iServiceProvider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal iDealerID As Integer, ByVal sConnectionType As String, ByVal sDiscrepancyType As String, ByVal dFromDate As Date, ByVal dToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set on the first asynchronous call only and shared by later ones.
            If (Me.CommissionDiscrepancyAnalysisOperationCompleted Is Nothing) Then
                Me.CommissionDiscrepancyAnalysisOperationCompleted = AddressOf Me.OnCommissionDiscrepancyAnalysisOperationCompleted
            End If
            ' Returns immediately. On completion, the base class calls the stored delegate,
            ' OnCommissionDiscrepancyAnalysisOperationCompleted, with the results and the caller's
            ' userState.
            Me.InvokeAsync("CommissionDiscrepancyAnalysis", New Object() {iServiceProvider, iNetworkID, iChannelID, iDealerID, sConnectionType, sDiscrepancyType, dFromDate, dToDate, strDealerCode}, Me.CommissionDiscrepancyAnalysisOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
