' Calls a remote SOAP service for sale orders and sale matrices through this client proxy class,
' which derives from SoapHttpClientProtocol. The sale-order operations save retail sales, cancel
' one or many orders, check whether an order can be cancelled and correct an order's status. The
' matrix operations load initial sale and deal data and handset-tariff lists, returned either as
' DataSets or as byte arrays. Each operation has a blocking function that packs its arguments for
' Invoke and casts the first reply element. Most operations also have an event-based asynchronous
' set: a short overload that forwards a Nothing user state, a full overload that creates a shared
' completion callback on first use and calls InvokeAsync, and a private handler that raises the
' operation's Completed event. Every operation sends a dealer code string along with its other
' arguments.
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
        ''' Starts SaleOrderItemUpdate without blocking. It sends the changed DataSet, the site and
        ''' the dealer code in that order, and the SaleOrderItemUpdateCompleted event later reports
        ''' the outcome with userState handed back unchanged.
        ''' </summary>
        Public Overloads Sub SaleOrderItemUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call and then reused,
            ' so later calls on this instance share one SendOrPostCallback instead of allocating a
            ' new one each time.
            If (Me.SaleOrderItemUpdateOperationCompleted Is Nothing) Then
                Me.SaleOrderItemUpdateOperationCompleted = AddressOf Me.OnSaleOrderItemUpdateOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the callback runs on the
            ' synchronization context captured at this call, so a handler attached from a UI
            ' thread is raised on that thread.
            Me.InvokeAsync("SaleOrderItemUpdate", New Object() {dsChanges, SiteID, strDealerCode}, Me.SaleOrderItemUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion object and turns it into the operation-specific
        ''' event; a normal reply, a SOAP fault and a cancellation all come through this one path.
        ''' </summary>
        Private Sub OnSaleOrderItemUpdateOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate field, which is Nothing while no handler is
            ' attached; in that case the result or error of the call is simply dropped.
            If (Not (Me.SaleOrderItemUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received, so a handler
                ' should check Error and Cancelled before reading the result.
                RaiseEvent SaleOrderItemUpdateCompleted(Me, New SaleOrderItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and the XML namespaces of the request and
        ''' response. Wrapped style sends the arguments as child elements of one element named after
        ''' the operation, and Literal use writes them as plain schema XML. The server must declare
        ''' the same values, or it will not match the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderRetailSave(ByVal dsChanges As System.Data.DataSet, ByVal dsInvoiceChanges As System.Data.DataSet, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and finds this method's metadata by the name
            ' given, so the array must list the arguments in the same order and count as the
            ' parameter list. DataSets are written as schema plus DiffGram, which keeps each row's
            ' added, modified or deleted state. A server fault surfaces here as an exception.
            Dim results() As Object = Me.Invoke("SaleOrderRetailSave", New Object() {dsChanges, dsInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode})
            ' The operation's return value sits at index zero of the reply array; the cast gives
            ' Nothing if the service sent back no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing user state, so completions of overlapping
        ''' calls made through this form cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub SaleOrderRetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsInvoiceChanges As System.Data.DataSet, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderRetailSaveAsync(dsChanges, dsInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Arguments are packed in exactly the order of the synchronous SaleOrderRetailSave,
        ''' because InvokeAsync reads that function's SOAP metadata through the operation name.
        ''' </summary>
        Public Overloads Sub SaleOrderRetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsInvoiceChanges As System.Data.DataSet, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderRetailSaveOperationCompleted Is Nothing) Then
                Me.SaleOrderRetailSaveOperationCompleted = AddressOf Me.OnSaleOrderRetailSaveOperationCompleted
            End If
            ' userState stays with the pending call and comes back in the completed args. Giving
            ' each call a distinct object lets a handler match replies to requests and lets
            ' CancelAsync target one call.
            Me.InvokeAsync("SaleOrderRetailSave", New Object() {dsChanges, dsInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode}, Me.SaleOrderRetailSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderRetailSaveCompleted for each finished retail save, whether it succeeded,
        ''' faulted or was cancelled.
        ''' </summary>
        Private Sub OnSaleOrderRetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderRetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to the typed args unchanged; its first element is the
                ' DataSet that the blocking form returns.
                RaiseEvent SaleOrderRetailSaveCompleted(Me, New SaleOrderRetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding rules as the other operations; the SOIDs integer array is written as a
        ''' nested list of int elements inside the wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CancelSaleOrders", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelSaleOrders(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal dtUpdateDate As Date, ByVal strDealerCode As String) As Boolean
            ' All order IDs travel in one request. The Date is written as an xs:dateTime value, so
            ' its Kind decides whether a time-zone offset is included.
            Dim results() As Object = Me.Invoke("CancelSaleOrders", New Object() {SOIDs, EmployeeID, dtUpdateDate, strDealerCode})
            ' With Option Strict Off the boxed reply is converted implicitly. A Nothing value
            ' would convert to False, which cannot be told apart from the service answering False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short form without a user state; it behaves like the full overload with Nothing.
        ''' </summary>
        Public Overloads Sub CancelSaleOrdersAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal dtUpdateDate As Date, ByVal strDealerCode As String)
            Me.CancelSaleOrdersAsync(SOIDs, EmployeeID, dtUpdateDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CancelSaleOrdersAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal dtUpdateDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CancelSaleOrdersOperationCompleted Is Nothing) Then
                Me.CancelSaleOrdersOperationCompleted = AddressOf Me.OnCancelSaleOrdersOperationCompleted
            End If
            ' InvokeAsync finds the CancelSaleOrders metadata by this name, so this array must
            ' keep the same order as that function's parameters: IDs, employee, date, dealer code.
            Me.InvokeAsync("CancelSaleOrders", New Object() {SOIDs, EmployeeID, dtUpdateDate, strDealerCode}, Me.CancelSaleOrdersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns a finished batch cancellation into CancelSaleOrdersCompleted, provided a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnCancelSaleOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelSaleOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelSaleOrdersCompleted(Me, New CancelSaleOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels a single order identified by iSaleOrderID; the date and employee travel with it
        ''' in the order shown by the parameter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancel", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderCancel(ByVal iSaleOrderID As Integer, ByVal dtUpdateDate As Date, ByVal iLoginEmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Blocks for the whole round trip; the Timeout property of the base class limits how
            ' long it waits before throwing.
            Dim results() As Object = Me.Invoke("SaleOrderCancel", New Object() {iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode})
            ' Same Boolean conversion as the batch cancel: a Nothing reply reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub SaleOrderCancelAsync(ByVal iSaleOrderID As Integer, ByVal dtUpdateDate As Date, ByVal iLoginEmployeeID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderCancelAsync(iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the single-order cancel callback once per instance, then starts the call with
        ''' the arguments in the function's order.
        ''' </summary>
        Public Overloads Sub SaleOrderCancelAsync(ByVal iSaleOrderID As Integer, ByVal dtUpdateDate As Date, ByVal iLoginEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderCancelOperationCompleted Is Nothing) Then
                Me.SaleOrderCancelOperationCompleted = AddressOf Me.OnSaleOrderCancelOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderCancel", New Object() {iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode}, Me.SaleOrderCancelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A fault from the service reaches subscribers here as invokeArgs.Error, not as a thrown
        ''' exception as in the blocking form.
        ''' </summary>
        Private Sub OnSaleOrderCancelOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderCancelCompleted(Me, New SaleOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the order ID and dealer code and returns a Boolean, so it can be called
        ''' before SaleOrderCancel without sending any date or employee data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancelValidate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderCancelValidate(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As Boolean
            ' Two-element array; adding a parameter to the function means adding it here at the
            ' same position.
            Dim results() As Object = Me.Invoke("SaleOrderCancelValidate", New Object() {iSaleOrderID, strDealerCode})
            ' The Boolean reply comes from index zero; there are no out parameters, so no later
            ' elements are read.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload passing Nothing as state.
        ''' </summary>
        Public Overloads Sub SaleOrderCancelValidateAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderCancelValidateAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback once, then starts the validation call without blocking.
        ''' </summary>
        Public Overloads Sub SaleOrderCancelValidateAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderCancelValidateOperationCompleted Is Nothing) Then
                Me.SaleOrderCancelValidateOperationCompleted = AddressOf Me.OnSaleOrderCancelValidateOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderCancelValidate", New Object() {iSaleOrderID, strDealerCode}, Me.SaleOrderCancelValidateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the validation result and raises SaleOrderCancelValidateCompleted on the captured
        ''' context.
        ''' </summary>
        Private Sub OnSaleOrderCancelValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderCancelValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderCancelValidateCompleted(Me, New SaleOrderCancelValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same two values as the cancel validation, an order ID and a dealer code, under
        ''' its own SOAPAction, so the server tells the two operations apart only by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CorrectSaleOrderStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CorrectSaleOrderStatus(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As Boolean
            ' Blocking call whose arguments map by position to iSaleOrderID and strDealerCode.
            Dim results() As Object = Me.Invoke("CorrectSaleOrderStatus", New Object() {iSaleOrderID, strDealerCode})
            ' The Boolean the service returns is passed back to the caller as is.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing user state.
        ''' </summary>
        Public Overloads Sub CorrectSaleOrderStatusAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            Me.CorrectSaleOrderStatusAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The status-correction callback field is separate from the other operations' fields, so
        ''' each operation's completions go only to its own event.
        ''' </summary>
        Public Overloads Sub CorrectSaleOrderStatusAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CorrectSaleOrderStatusOperationCompleted Is Nothing) Then
                Me.CorrectSaleOrderStatusOperationCompleted = AddressOf Me.OnCorrectSaleOrderStatusOperationCompleted
            End If
            Me.InvokeAsync("CorrectSaleOrderStatus", New Object() {iSaleOrderID, strDealerCode}, Me.CorrectSaleOrderStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CorrectSaleOrderStatusCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnCorrectSaleOrderStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.CorrectSaleOrderStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CorrectSaleOrderStatusCompleted(Me, New CorrectSaleOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the dealer code and returns a whole DataSet of initial sale-matrix data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleMatrixInitialDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleMatrixInitialDataList(ByVal strDealerCode As String) As System.Data.DataSet
            ' With a single argument the array holds just the dealer code; if it is Nothing,
            ' XmlSerializer leaves the element out of the request instead of sending an empty
            ' string.
            Dim results() As Object = Me.Invoke("SaleMatrixInitialDataList", New Object() {strDealerCode})
            ' The returned DataSet is rebuilt on the client from the schema and data in the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no state object.
        ''' </summary>
        Public Overloads Sub SaleMatrixInitialDataListAsync(ByVal strDealerCode As String)
            Me.SaleMatrixInitialDataListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback the first time, then queues the request.
        ''' </summary>
        Public Overloads Sub SaleMatrixInitialDataListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleMatrixInitialDataListOperationCompleted Is Nothing) Then
                Me.SaleMatrixInitialDataListOperationCompleted = AddressOf Me.OnSaleMatrixInitialDataListOperationCompleted
            End If
            Me.InvokeAsync("SaleMatrixInitialDataList", New Object() {strDealerCode}, Me.SaleMatrixInitialDataListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the reply DataSet to subscribers through
        ''' SaleMatrixInitialDataListCompletedEventArgs.
        ''' </summary>
        Private Sub OnSaleMatrixInitialDataListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleMatrixInitialDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleMatrixInitialDataListCompleted(Me, New SaleMatrixInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the sale-matrix list, but it also sends SiteID first, so the service can scope the
        ''' deal data to a site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDealMatrixInitialDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDealMatrixInitialDataList(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order SiteID then dealer code must match the parameter list.
            Dim results() As Object = Me.Invoke("SaleDealMatrixInitialDataList", New Object() {SiteID, strDealerCode})
            ' Casts the reply's first element to DataSet; a missing reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form without a user state.
        ''' </summary>
        Public Overloads Sub SaleDealMatrixInitialDataListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.SaleDealMatrixInitialDataListAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the deal-matrix callback once per client instance and reuses it afterwards.
        ''' </summary>
        Public Overloads Sub SaleDealMatrixInitialDataListAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleDealMatrixInitialDataListOperationCompleted Is Nothing) Then
                Me.SaleDealMatrixInitialDataListOperationCompleted = AddressOf Me.OnSaleDealMatrixInitialDataListOperationCompleted
            End If
            Me.InvokeAsync("SaleDealMatrixInitialDataList", New Object() {SiteID, strDealerCode}, Me.SaleDealMatrixInitialDataListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleDealMatrixInitialDataListCompleted with the result, error and cancel flag of
        ''' the finished call.
        ''' </summary>
        Private Sub OnSaleDealMatrixInitialDataListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleDealMatrixInitialDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleDealMatrixInitialDataListCompleted(Me, New SaleDealMatrixInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters the handset-tariff matrix by country, site, network, service provider,
        ''' connection type, business type and manufacturer IDs, plus several Boolean switches, the
        ''' currency symbol and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleHandsetTariffMatrixList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean) As System.Data.DataSet
            ' All twelve values go positionally. Swapping two Integer IDs would still compile but
            ' would send each value under the wrong element name, for example a NetworkID of 5
            ' arriving as the ServiceProviderID.
            Dim results() As Object = Me.Invoke("SaleHandsetTariffMatrixList", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction})
            ' The matrix comes back as a DataSet at index zero of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes all twelve filters through with a Nothing user state.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean)
            Me.SaleHandsetTariffMatrixListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload takes the same twelve filters plus userState as the thirteenth
        ''' parameter.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal userState As Object)
            If (Me.SaleHandsetTariffMatrixListOperationCompleted Is Nothing) Then
                Me.SaleHandsetTariffMatrixListOperationCompleted = AddressOf Me.OnSaleHandsetTariffMatrixListOperationCompleted
            End If
            ' The array must mirror SaleHandsetTariffMatrixList, whose metadata InvokeAsync finds
            ' by this name.
            Me.InvokeAsync("SaleHandsetTariffMatrixList", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction}, Me.SaleHandsetTariffMatrixListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleHandsetTariffMatrixListCompleted carrying the matrix DataSet or the error.
        ''' </summary>
        Private Sub OnSaleHandsetTariffMatrixListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleHandsetTariffMatrixListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleHandsetTariffMatrixListCompleted(Me, New SaleHandsetTariffMatrixListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same twelve filters as SaleHandsetTariffMatrixList but returns raw bytes. The
        ''' base64Binary data type sends them as base64 text of about four characters per three
        ''' bytes, so 3,000 bytes become 4,000 characters on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleHandsetTariffMatrixByteList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Identical argument order to the DataSet variant; only the operation name and return
            ' type differ.
            Dim results() As Object = Me.Invoke("SaleHandsetTariffMatrixByteList", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction})
            ' The base64 text is already decoded by the serializer; the byte array is returned
            ' unchanged, and its content is defined by the service.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards the twelve filters with Nothing as state.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixByteListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean)
            Me.SaleHandsetTariffMatrixByteListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous overload; its callback field is separate from the DataSet variant's,
        ''' so the two never share completions.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixByteListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal userState As Object)
            If (Me.SaleHandsetTariffMatrixByteListOperationCompleted Is Nothing) Then
                Me.SaleHandsetTariffMatrixByteListOperationCompleted = AddressOf Me.OnSaleHandsetTariffMatrixByteListOperationCompleted
            End If
            Me.InvokeAsync("SaleHandsetTariffMatrixByteList", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction}, Me.SaleHandsetTariffMatrixByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleHandsetTariffMatrixByteListCompleted with the decoded byte array in its
        ''' results.
        ''' </summary>
        Private Sub OnSaleHandsetTariffMatrixByteListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleHandsetTariffMatrixByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleHandsetTariffMatrixByteListCompleted(Me, New SaleHandsetTariffMatrixByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes fifteen arguments: the twelve handset-tariff filters in the same order, then
        ''' bIsInMatrix, bIsInHandsetTariffRestriction and EmployeeID. The result comes back as
        ''' base64-encoded bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffMatrixListForPivot", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffMatrixListForPivot(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks the calling thread for the full round trip, so calling it from a UI
            ' thread freezes the UI until the reply arrives or Timeout expires.
            Dim results() As Object = Me.Invoke("HandsetTariffMatrixListForPivot", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, bIsInMatrix, bIsInHandsetTariffRestriction, EmployeeID})
            ' Returns the decoded bytes from the first reply element, or Nothing if the service
            ' sent none.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
