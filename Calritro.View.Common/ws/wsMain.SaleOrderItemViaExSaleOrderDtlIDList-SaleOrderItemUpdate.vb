' Exposes operations of the wsMain SOAP service to client code, each as a blocking function plus a
' short asynchronous overload that forwards to a fuller one taking a caller state object. The
' blocking function hands its arguments, in parameter order, to the base
' SoapHttpClientProtocol.Invoke and casts the first returned element to the declared result type.
' The asynchronous overloads share a per-operation callback field, set on first use, which
' InvokeAsync calls when the reply arrives; that callback turns the InvokeCompletedEventArgs into
' an operation-specific completed event. Data sets travel as XML, and byte arrays as base64 text,
' inside literal, wrapped document-style messages.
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
        ''' Literal use with wrapped parameters means the request body is one element named after
        ''' the operation, holding one child element per parameter in declared order; the first
        ''' attribute argument becomes the SOAP action, so it must match what the service expects
        ''' for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderItemViaExSaleOrderDtlIDList",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderItemViaExSaleOrderDtlIDList(ByVal iSaleOrderID As Integer, ByVal ExistingSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name passed as its first argument,
            ' so that string must stay equal to the function name. A SOAP fault surfaces here as a
            ' SoapException and propagates to the caller, because the blocking path has no error
            ' handling of its own.
            Dim results() As Object = Me.Invoke("SaleOrderItemViaExSaleOrderDtlIDList", New Object() {iSaleOrderID, ExistingSaleOrderDetailID, strDealerCode})
            ' Element 0 holds the return value; further elements would carry ByRef parameters, and
            ' this operation has none. An absent result casts to Nothing rather than to an empty
            ' DataSet, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so a handler of the completed event cannot tell two
        ''' outstanding calls of this operation apart; use the fuller overload when more than one
        ''' may run at once.
        ''' </summary>
        Public Overloads Sub SaleOrderItemViaExSaleOrderDtlIDListAsync(ByVal iSaleOrderID As Integer, ByVal ExistingSaleOrderDetailID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderItemViaExSaleOrderDtlIDListAsync(iSaleOrderID, ExistingSaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the result arrives later through the
        ''' SaleOrderItemViaExSaleOrderDtlIDListCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub SaleOrderItemViaExSaleOrderDtlIDListAsync(ByVal iSaleOrderID As Integer, ByVal ExistingSaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and reused
            ' afterwards, so repeated calls do not allocate a new delegate each time.
            If (Me.SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted Is Nothing) Then
                Me.SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted = AddressOf Me.OnSaleOrderItemViaExSaleOrderDtlIDListOperationCompleted
            End If
            ' InvokeAsync returns at once; faults and transport errors are not thrown here but
            ' handed to the callback in the Error property of its InvokeCompletedEventArgs, and
            ' userState comes back unchanged.
            Me.InvokeAsync("SaleOrderItemViaExSaleOrderDtlIDList", New Object() {iSaleOrderID, ExistingSaleOrderDetailID, strDealerCode}, Me.SaleOrderItemViaExSaleOrderDtlIDListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes, on the synchronization context captured when
        ''' InvokeAsync was called, such as the UI thread of a Windows Forms caller.
        ''' </summary>
        Private Sub OnSaleOrderItemViaExSaleOrderDtlIDListOperationCompleted(ByVal arg As Object)
            ' SaleOrderItemViaExSaleOrderDtlIDListCompletedEvent is the backing delegate Visual
            ' Basic creates for the event; testing it skips the cast and the allocation of event
            ' arguments when no handler is attached.
            If (Not (Me.SaleOrderItemViaExSaleOrderDtlIDListCompletedEvent) Is Nothing) Then
                ' The argument is typed Object because it arrives through a SendOrPostCallback;
                ' InvokeAsync supplies an InvokeCompletedEventArgs, which this cast recovers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the reply values in the same order Invoke would return them;
                ' Error, Cancelled and UserState are forwarded unchanged so handlers can check for
                ' failure before reading the result.
                RaiseEvent SaleOrderItemViaExSaleOrderDtlIDListCompleted(Me, New SaleOrderItemViaExSaleOrderDtlIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an order identifier and a dealer code and receives a DataSet; unlike the operation
        ''' above, no existing detail identifier is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderItemList",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderItemList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For SaleOrderItemList(1001, "D1") the request carries iSaleOrderID 1001 and then
            ' strDealerCode "D1"; the position in this array, not a name, decides which parameter
            ' each value fills, so the entries must follow the signature.
            Dim results() As Object = Me.Invoke("SaleOrderItemList", New Object() {iSaleOrderID, strDealerCode})
            ' CType makes the narrowing from Object explicit even with Option Strict Off; a reply
            ' of another type fails here with an InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Equivalent to calling the fuller overload with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaleOrderItemListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderItemListAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderItemListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completion of this call raises only
            ' SaleOrderItemListCompleted and none of the other operations' events.
            If (Me.SaleOrderItemListOperationCompleted Is Nothing) Then
                Me.SaleOrderItemListOperationCompleted = AddressOf Me.OnSaleOrderItemListOperationCompleted
            End If
            ' Several calls of this operation can be outstanding on one client; each completion
            ' raises the event separately, carrying its own userState.
            Me.InvokeAsync("SaleOrderItemList", New Object() {iSaleOrderID, strDealerCode}, Me.SaleOrderItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the handler above but builds SaleOrderItemListCompletedEventArgs, matching the
        ''' DataSet result of the blocking function.
        ''' </summary>
        Private Sub OnSaleOrderItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderItemListCompleted(Me, New SaleOrderItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base64Binary data type on the return makes the serializer decode the reply's base64
        ''' text into a Byte array; the bytes are returned as they are, with no interpretation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderLayawayListByteList",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderLayawayListByteList(ByVal SiteID As Integer, ByVal SaleOrderRef As String, ByVal SalesPersonID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ExpiryDate As Date, ByVal CustomerName As String, ByVal ProductName As String, ByVal TrackableNo As String, ByVal Location As String, ByVal Contract As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Twelve values are sent in parameter order; Date values are written as XML dateTime,
            ' and String arguments that are Nothing are left out of the request instead of being
            ' sent as empty strings.
            Dim results() As Object = Me.Invoke("SaleOrderLayawayListByteList", New Object() {SiteID, SaleOrderRef, SalesPersonID, FromDate, ToDate, ExpiryDate, CustomerName, ProductName, TrackableNo, Location, Contract, strDealerCode})
            ' A reply without content gives Nothing here, so check for Nothing before reading the
            ' bytes or their length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards all twelve filters plus a Nothing state to the fuller overload.
        ''' </summary>
        Public Overloads Sub SaleOrderLayawayListByteListAsync(ByVal SiteID As Integer, ByVal SaleOrderRef As String, ByVal SalesPersonID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ExpiryDate As Date, ByVal CustomerName As String, ByVal ProductName As String, ByVal TrackableNo As String, ByVal Location As String, ByVal Contract As Integer, ByVal strDealerCode As String)
            Me.SaleOrderLayawayListByteListAsync(SiteID, SaleOrderRef, SalesPersonID, FromDate, ToDate, ExpiryDate, CustomerName, ProductName, TrackableNo, Location, Contract, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same filter list as the blocking function; when a filter is added or removed,
        ''' this signature, the array below and the blocking function must change together.
        ''' </summary>
        Public Overloads Sub SaleOrderLayawayListByteListAsync(ByVal SiteID As Integer, ByVal SaleOrderRef As String, ByVal SalesPersonID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ExpiryDate As Date, ByVal CustomerName As String, ByVal ProductName As String, ByVal TrackableNo As String, ByVal Location As String, ByVal Contract As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderLayawayListByteListOperationCompleted Is Nothing) Then
                Me.SaleOrderLayawayListByteListOperationCompleted = AddressOf Me.OnSaleOrderLayawayListByteListOperationCompleted
            End If
            ' The reply's bytes reach handlers through Results, not through a return value.
            Me.InvokeAsync("SaleOrderLayawayListByteList", New Object() {SiteID, SaleOrderRef, SalesPersonID, FromDate, ToDate, ExpiryDate, CustomerName, ProductName, TrackableNo, Location, Contract, strDealerCode}, Me.SaleOrderLayawayListByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderLayawayListByteListOperationCompleted(ByVal arg As Object)
            ' Nothing is built when no handler has subscribed to
            ' SaleOrderLayawayListByteListCompleted.
            If (Not (Me.SaleOrderLayawayListByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderLayawayListByteListCompleted(Me, New SaleOrderLayawayListByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the changes as a Byte array sent base64-encoded, whereas SaleOrderSave sends a
        ''' DataSet; both return a DataSet, and bCalculateStaffCommission travels as a plain XML
        ''' boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSaveByte",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSaveByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The byte array is passed through untouched; this method neither builds nor checks
            ' it, so the caller must supply bytes in the form the service reads.
            Dim results() As Object = Me.Invoke("SaleOrderSaveByte", New Object() {dsChangesByt, SiteID, bCalculateStaffCommission, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveByteAsync(ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderSaveByteAsync(dsChangesByt, SiteID, bCalculateStaffCommission, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument list as the blocking function, plus the state object echoed back in the
        ''' completed event.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveByteAsync(ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSaveByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSaveByteOperationCompleted = AddressOf Me.OnSaleOrderSaveByteOperationCompleted
            End If
            ' The byte array is encoded as base64 when the request is written, which makes the
            ' message about a third larger than the raw bytes.
            Me.InvokeAsync("SaleOrderSaveByte", New Object() {dsChangesByt, SiteID, bCalculateStaffCommission, strDealerCode}, Me.SaleOrderSaveByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderSaveByteCompleted, whose arguments wrap the same reply values as the
        ''' blocking call returns.
        ''' </summary>
        Private Sub OnSaleOrderSaveByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSaveByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSaveByteCompleted(Me, New SaleOrderSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet itself; the serializer writes it with its schema and rows, so the
        ''' request grows with the number of tables and rows in dsChanges.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSave",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSave(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The returned DataSet is a new object built from the reply and separate from
            ' dsChanges; anything the service changed appears only in the returned copy.
            Dim results() As Object = Me.Invoke("SaleOrderSave", New Object() {dsChanges, SiteID, bCalculateStaffCommission, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderSaveAsync(dsChanges, SiteID, bCalculateStaffCommission, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the argument order of SaleOrderSave, so the array below matches the one in the
        ''' blocking function.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSaveOperationCompleted Is Nothing) Then
                Me.SaleOrderSaveOperationCompleted = AddressOf Me.OnSaleOrderSaveOperationCompleted
            End If
            ' No result is returned here; handlers of SaleOrderSaveCompleted receive it.
            Me.InvokeAsync("SaleOrderSave", New Object() {dsChanges, SiteID, bCalculateStaffCommission, strDealerCode}, Me.SaleOrderSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context, so handlers can update UI controls directly.
        ''' </summary>
        Private Sub OnSaleOrderSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSaveCompleted(Me, New SaleOrderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from SaleOrderSave only in the third argument: an integer WorkstationID replaces
        ''' the commission flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSaveWithWorkstation",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSaveWithWorkstation(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For SaleOrderSaveWithWorkstation(ds, 3, 12, "D1") the request lists dsChanges,
            ' SiteID 3, WorkstationID 12 and then the dealer code.
            Dim results() As Object = Me.Invoke("SaleOrderSaveWithWorkstation", New Object() {dsChanges, SiteID, WorkstationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveWithWorkstationAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderSaveWithWorkstationAsync(dsChanges, SiteID, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSaveWithWorkstationAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSaveWithWorkstationOperationCompleted Is Nothing) Then
                Me.SaleOrderSaveWithWorkstationOperationCompleted = AddressOf Me.OnSaleOrderSaveWithWorkstationOperationCompleted
            End If
            ' The callback field checked above is specific to this operation, so its completion
            ' cannot be confused with SaleOrderSave's.
            Me.InvokeAsync("SaleOrderSaveWithWorkstation", New Object() {dsChanges, SiteID, WorkstationID, strDealerCode}, Me.SaleOrderSaveWithWorkstationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSaveWithWorkstationOperationCompleted(ByVal arg As Object)
            ' The event arguments are built only when a handler is attached.
            If (Not (Me.SaleOrderSaveWithWorkstationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSaveWithWorkstationCompleted(Me, New SaleOrderSaveWithWorkstationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the DataSet, the site and the dealer code, with no commission flag or
        ''' workstation, and answers with a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSaveWithTransaction",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSaveWithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values in signature order; dsChanges is written as XML before the request
            ' leaves.
            Dim results() As Object = Me.Invoke("SaleOrderSaveWithTransaction", New Object() {dsChanges, SiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderSaveWithTransactionAsync(dsChanges, SiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSaveWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSaveWithTransactionOperationCompleted Is Nothing) Then
                Me.SaleOrderSaveWithTransactionOperationCompleted = AddressOf Me.OnSaleOrderSaveWithTransactionOperationCompleted
            End If
            ' Faults come back through Error in the completed event instead of being thrown.
            Me.InvokeAsync("SaleOrderSaveWithTransaction", New Object() {dsChanges, SiteID, strDealerCode}, Me.SaleOrderSaveWithTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSaveWithTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSaveWithTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSaveWithTransactionCompleted(Me, New SaleOrderSaveWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet but receives a base64-decoded Byte array, unlike the save operations
        ''' that return a DataSet. CompleteOrder and GetInvoiceData are adjacent booleans, so
        ''' swapping them at a call site compiles and silently sends the wrong flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSaleOrderSaveWithTransaction",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnSaleOrderSaveWithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seven values, dsChanges first and the dealer code last, follow the parameter order
            ' exactly.
            Dim results() As Object = Me.Invoke("DealerReturnSaleOrderSaveWithTransaction", New Object() {dsChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode})
            ' The bytes are returned without being read; a reply without content yields Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards all seven arguments with a Nothing state.
        ''' </summary>
        Public Overloads Sub DealerReturnSaleOrderSaveWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            Me.DealerReturnSaleOrderSaveWithTransactionAsync(dsChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DealerReturnSaleOrderSaveWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerReturnSaleOrderSaveWithTransactionOperationCompleted Is Nothing) Then
                Me.DealerReturnSaleOrderSaveWithTransactionOperationCompleted = AddressOf Me.OnDealerReturnSaleOrderSaveWithTransactionOperationCompleted
            End If
            ' Both booleans are sent as separate XML elements, in the same order as in the
            ' blocking call.
            Me.InvokeAsync("DealerReturnSaleOrderSaveWithTransaction", New Object() {dsChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode}, Me.DealerReturnSaleOrderSaveWithTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerReturnSaleOrderSaveWithTransactionOperationCompleted(ByVal arg As Object)
            ' Event arguments are created only when a handler is attached.
            If (Not (Me.DealerReturnSaleOrderSaveWithTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnSaleOrderSaveWithTransactionCompleted(Me, New DealerReturnSaleOrderSaveWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte-array form of the operation above: both the changes and the reply travel as base64
        ''' text, so no DataSet is built on either side of this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSaleOrderSaveWithTransactionByte",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnSaleOrderSaveWithTransactionByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsByteChanges() As Byte, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Under the wrapped literal style each parameter name becomes an element name in the
            ' request, so renaming dsByteChanges or any other parameter changes the message the
            ' service receives.
            Dim results() As Object = Me.Invoke("DealerReturnSaleOrderSaveWithTransactionByte", New Object() {dsByteChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub DealerReturnSaleOrderSaveWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            Me.DealerReturnSaleOrderSaveWithTransactionByteAsync(dsByteChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DealerReturnSaleOrderSaveWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted Is Nothing) Then
                Me.DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted = AddressOf Me.OnDealerReturnSaleOrderSaveWithTransactionByteOperationCompleted
            End If
            ' The byte array is encoded when the request is written; the caller gets the decoded
            ' reply bytes from Results in the completed event.
            Me.InvokeAsync("DealerReturnSaleOrderSaveWithTransactionByte", New Object() {dsByteChanges, SiteID, EmployeeID, CompleteOrder, GetInvoiceData, WorkstationID, strDealerCode}, Me.DealerReturnSaleOrderSaveWithTransactionByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerReturnSaleOrderSaveWithTransactionByteOperationCompleted(ByVal arg As Object)
            ' Event arguments are created only when a handler is attached.
            If (Not (Me.DealerReturnSaleOrderSaveWithTransactionByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnSaleOrderSaveWithTransactionByteCompleted(Me, New DealerReturnSaleOrderSaveWithTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean instead of data; its dealer parameter is named DealerCode rather than
        ''' strDealerCode, and that name is what appears as the element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdatePOReference",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePOReference(ByVal SaleOrderID As Integer, ByVal POReference As String, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("UpdatePOReference", New Object() {SaleOrderID, POReference, UpdatedEmployeeID, DealerCode})
            ' CType unboxes the reply; if results(0) were Nothing the cast would give False, which
            ' cannot be told apart from a real False answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub UpdatePOReferenceAsync(ByVal SaleOrderID As Integer, ByVal POReference As String, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String)
            Me.UpdatePOReferenceAsync(SaleOrderID, POReference, UpdatedEmployeeID, DealerCode, Nothing)
        End Sub
        
        Public Overloads Sub UpdatePOReferenceAsync(ByVal SaleOrderID As Integer, ByVal POReference As String, ByVal UpdatedEmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.UpdatePOReferenceOperationCompleted Is Nothing) Then
                Me.UpdatePOReferenceOperationCompleted = AddressOf Me.OnUpdatePOReferenceOperationCompleted
            End If
            ' Four values in signature order: order identifier, reference text, employee
            ' identifier and dealer code.
            Me.InvokeAsync("UpdatePOReference", New Object() {SaleOrderID, POReference, UpdatedEmployeeID, DealerCode}, Me.UpdatePOReferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePOReferenceOperationCompleted(ByVal arg As Object)
            ' The handler receives the Boolean through Results; no arguments are built when nobody
            ' subscribes.
            If (Not (Me.UpdatePOReferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePOReferenceCompleted(Me, New UpdatePOReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as SaleOrderSaveWithTransaction, a DataSet of changes, a site
        ''' and the dealer code, and answers with a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderItemUpdate",  RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  Use:=System.Web.Services.Description.SoapBindingUse.Literal,  ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderItemUpdate(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up the metadata by the name "SaleOrderItemUpdate", so that string must
            ' match this function's name.
            Dim results() As Object = Me.Invoke("SaleOrderItemUpdate", New Object() {dsChanges, SiteID, strDealerCode})
            ' The returned DataSet is built from the reply and is separate from dsChanges; an
            ' absent result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state; the outcome reaches the caller through the completed
        ''' event, not through this call.
        ''' </summary>
        Public Overloads Sub SaleOrderItemUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderItemUpdateAsync(dsChanges, SiteID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
