' Calls a remote SOAP service for commission statements, payment reports and payment saving, gift
' voucher searches and reports, payment allocations and invoices. Each operation has the same
' structure. A blocking method passes its arguments in signature order to Invoke and casts the
' first returned value. An Async overload without userState forwards Nothing. A second Async
' overload stores a callback delegate the first time it runs and calls InvokeAsync. A private
' completion handler turns the base-class result into that operation's event args and raises its
' Completed event. A handler must be attached to that event before the call completes, or the
' result is dropped.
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
        ''' Starts the ExpectedCommissionReport call without blocking and returns at once. The
        ''' result arrives later through ExpectedCommissionReportCompleted. InvokeAsync looks up the
        ''' method named "ExpectedCommissionReport" on this class for its SOAP metadata, so the
        ''' array below must keep that method's parameter order and count. userState comes back
        ''' unchanged in the event args, which lets a caller tell overlapping calls apart, and it is
        ''' also the key that CancelAsync takes.
        ''' </summary>
        Public Overloads Sub ExpectedCommissionReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Short, ByVal NetwrkID As Short, ByVal ConnectionTypeID As Short, ByVal strDealerCode As String, ByVal dealerID As Integer, ByVal EmployeeID As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first async call only and reused after that.
            ' Every ExpectedCommissionReport call made on this instance shares the same field.
            If (Me.ExpectedCommissionReportOperationCompleted Is Nothing) Then
                Me.ExpectedCommissionReportOperationCompleted = AddressOf Me.OnExpectedCommissionReportOperationCompleted
            End If
            ' The eight values are boxed positionally. Passing a Short where an Integer is
            ' expected, or reordering them, would serialize the wrong element values.
            Me.InvokeAsync("ExpectedCommissionReport", New Object() {FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID}, Me.ExpectedCommissionReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this once the response, a fault or a cancellation has been handled.
        ''' The base class passes an InvokeCompletedEventArgs typed as Object, which is why the cast
        ''' below is needed.
        ''' </summary>
        Private Sub OnExpectedCommissionReportOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing delegate. If nobody is subscribed, no event args
            ' are built and the outcome, including any Error, is silently discarded.
            If (Not (Me.ExpectedCommissionReportCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by ExpectedCommissionReportAsync, because
                ' InvokeAsync always supplies this type to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied over unchanged. On a fault or
                ' cancellation, Error or Cancelled is set instead of a usable Results array.
                RaiseEvent ExpectedCommissionReportCompleted(Me, New ExpectedCommissionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with Wrapped parameters means the request is a single element named
        ''' after the operation, with one child per parameter, named after that parameter. Renaming
        ''' a parameter here changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementSearch(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal dtStatementStartDate As Date, ByVal dtStatementEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the service replies. A SOAP fault surfaces as an exception from Invoke,
            ' so no DataSet is returned in that case.
            Dim results() As Object = Me.Invoke("CommissionStatementSearch", New Object() {sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode})
            ' The return value is always at index 0 of the results array. A null response body
            ' gives Nothing rather than an empty DataSet, so callers should test for Nothing
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no userState. Passing Nothing means every completion arrives
        ''' with a null UserState, so overlapping calls started this way cannot be told apart in the
        ''' handler.
        ''' </summary>
        Public Overloads Sub CommissionStatementSearchAsync(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal dtStatementStartDate As Date, ByVal dtStatementEndDate As Date, ByVal strDealerCode As String)
            Me.CommissionStatementSearchAsync(sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the blocking CommissionStatementSearch, but non-blocking. The five
        ''' arguments must match that method's signature, because InvokeAsync resolves its SOAP
        ''' metadata by the name "CommissionStatementSearch".
        ''' </summary>
        Public Overloads Sub CommissionStatementSearchAsync(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal dtStatementStartDate As Date, ByVal dtStatementEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommissionStatementSearchOperationCompleted Is Nothing) Then
                Me.CommissionStatementSearchOperationCompleted = AddressOf Me.OnCommissionStatementSearchOperationCompleted
            End If
            ' The start and end dates are sent as given. Any check that start is before end is
            ' left to the service.
            Me.InvokeAsync("CommissionStatementSearch", New Object() {sStatementRef, iServiceProvider, dtStatementStartDate, dtStatementEndDate, strDealerCode}, Me.CommissionStatementSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommissionStatementSearchOperationCompleted(ByVal arg As Object)
            ' The subscriber check happens when the call completes, not when it starts. A handler
            ' attached after the call has begun but before it finishes still receives the result.
            If (Not (Me.CommissionStatementSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommissionStatementSearchCompleted(Me, New CommissionStatementSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches statements by reference and a count of recent statements instead of a date
        ''' range. Any meaning of particular RecentStatement values is decided by the service, not
        ''' here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionRecentStatementSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionRecentStatementSearch(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal RecentStatement As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four values, in the same order as the parameters above: statement reference, service
            ' provider, recent-statement count and dealer code.
            Dim results() As Object = Me.Invoke("CommissionRecentStatementSearch", New Object() {sStatementRef, iServiceProvider, RecentStatement, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the userState overload with Nothing. It shares that overload's lazily
        ''' created callback field.
        ''' </summary>
        Public Overloads Sub CommissionRecentStatementSearchAsync(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal RecentStatement As Integer, ByVal strDealerCode As String)
            Me.CommissionRecentStatementSearchAsync(sStatementRef, iServiceProvider, RecentStatement, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the CommissionRecentStatementSearch callback once per instance, then queues the
        ''' call. Results come back through CommissionRecentStatementSearchCompleted.
        ''' </summary>
        Public Overloads Sub CommissionRecentStatementSearchAsync(ByVal sStatementRef As String, ByVal iServiceProvider As Integer, ByVal RecentStatement As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommissionRecentStatementSearchOperationCompleted Is Nothing) Then
                Me.CommissionRecentStatementSearchOperationCompleted = AddressOf Me.OnCommissionRecentStatementSearchOperationCompleted
            End If
            ' The operation name string must equal the blocking method's name exactly. InvokeAsync
            ' finds the method's SOAP attribute through that name.
            Me.InvokeAsync("CommissionRecentStatementSearch", New Object() {sStatementRef, iServiceProvider, RecentStatement, strDealerCode}, Me.CommissionRecentStatementSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base-class completion data into
        ''' CommissionRecentStatementSearchCompletedEventArgs. It only does so when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnCommissionRecentStatementSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionRecentStatementSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommissionRecentStatementSearchCompleted(Me, New CommissionRecentStatementSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns history rows for a contra entry, selected by ID, Type, dealer, date and
        ''' customer. Any mapping of Type values is defined on the service side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShowHistoryForContra", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShowHistoryForContra(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String, ByVal ContraDate As Date, ByVal CustomerID As Integer) As System.Data.DataSet
            ' The parameter named Type is sent under the element name "Type", following the
            ' wrapped-style naming rule described above.
            Dim results() As Object = Me.Invoke("ShowHistoryForContra", New Object() {ID, Type, strDealerCode, ContraDate, CustomerID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' No-state overload of ShowHistoryForContraAsync. It forwards all five arguments plus
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub ShowHistoryForContraAsync(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String, ByVal ContraDate As Date, ByVal CustomerID As Integer)
            Me.ShowHistoryForContraAsync(ID, Type, strDealerCode, ContraDate, CustomerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ShowHistoryForContraOperationCompleted field is assigned only while it is still
        ''' Nothing, so concurrent first calls at worst assign the same delegate twice.
        ''' </summary>
        Public Overloads Sub ShowHistoryForContraAsync(ByVal ID As Integer, ByVal Type As Integer, ByVal strDealerCode As String, ByVal ContraDate As Date, ByVal CustomerID As Integer, ByVal userState As Object)
            If (Me.ShowHistoryForContraOperationCompleted Is Nothing) Then
                Me.ShowHistoryForContraOperationCompleted = AddressOf Me.OnShowHistoryForContraOperationCompleted
            End If
            ' The argument order ID, Type, strDealerCode, ContraDate, CustomerID mirrors the
            ' blocking ShowHistoryForContra exactly.
            Me.InvokeAsync("ShowHistoryForContra", New Object() {ID, Type, strDealerCode, ContraDate, CustomerID}, Me.ShowHistoryForContraOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ShowHistoryForContraCompleted with the copied results. It does nothing when there
        ''' are no subscribers.
        ''' </summary>
        Private Sub OnShowHistoryForContraOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShowHistoryForContraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ShowHistoryForContraCompleted(Me, New ShowHistoryForContraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists payments for a site within a date range, optionally narrowed by payment method and
        ''' customer name. How empty or zero filters are treated is up to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentReportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentReportList(ByVal SiteID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PaymentMethodID As Integer, ByVal CustomerName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values. CustomerName is sent as given, so a Nothing string is serialized as an
            ' absent or null element rather than an empty one.
            Dim results() As Object = Me.Invoke("PaymentReportList", New Object() {SiteID, DateFrom, DateTo, PaymentMethodID, CustomerName, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub PaymentReportListAsync(ByVal SiteID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PaymentMethodID As Integer, ByVal CustomerName As String, ByVal strDealerCode As String)
            Me.PaymentReportListAsync(SiteID, DateFrom, DateTo, PaymentMethodID, CustomerName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the PaymentReportList callback on first use, then starts the call. The outcome
        ''' is reported through PaymentReportListCompleted.
        ''' </summary>
        Public Overloads Sub PaymentReportListAsync(ByVal SiteID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PaymentMethodID As Integer, ByVal CustomerName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentReportListOperationCompleted Is Nothing) Then
                Me.PaymentReportListOperationCompleted = AddressOf Me.OnPaymentReportListOperationCompleted
            End If
            ' Must list the same six values as the blocking PaymentReportList, in the same order.
            Me.InvokeAsync("PaymentReportList", New Object() {SiteID, DateFrom, DateTo, PaymentMethodID, CustomerName, strDealerCode}, Me.PaymentReportListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies InvokeCompletedEventArgs into PaymentReportListCompletedEventArgs, but only when
        ''' something is listening.
        ''' </summary>
        Private Sub OnPaymentReportListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentReportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentReportListCompleted(Me, New PaymentReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only write operation in this group and the only one returning Boolean. It sends the
        ''' payment and invoice DataSets together with an array of check DataSets.
        ''' XmlArrayItemAttribute("DataSet") names each array entry "DataSet" inside the arrDsCv2Avs
        ''' wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentSaveWithCv2AvsCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSaveWithCv2AvsCheck(ByVal mdsPayments As System.Data.DataSet, ByVal mdsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, <System.Xml.Serialization.XmlArrayItemAttribute("DataSet")> ByVal arrDsCv2Avs() As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Fifteen values in signature order. Inside this method the parameter Now shadows the
            ' Visual Basic Now function, so the timestamp sent is the caller's value, not the
            ' local clock.
            Dim results() As Object = Me.Invoke("PaymentSaveWithCv2AvsCheck", New Object() {mdsPayments, mdsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkStationID, FromDate, ToDate, boolUnallocated, boolPLedger, boolSLedger, Now, arrDsCv2Avs, strDealerCode})
            ' If the response carries no value, results(0) is Nothing and CType yields False. For
            ' example, an empty return element reads the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state overload. The array parameter here has no XmlArrayItemAttribute, but
        ''' serialization still follows the blocking method's attributes because InvokeAsync looks
        ''' that method up by name.
        ''' </summary>
        Public Overloads Sub PaymentSaveWithCv2AvsCheckAsync(ByVal mdsPayments As System.Data.DataSet, ByVal mdsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, ByVal arrDsCv2Avs() As System.Data.DataSet, ByVal strDealerCode As String)
            Me.PaymentSaveWithCv2AvsCheckAsync(mdsPayments, mdsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkStationID, FromDate, ToDate, boolUnallocated, boolPLedger, boolSLedger, Now, arrDsCv2Avs, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the save without waiting for the server. Callers must not assume the payment has
        ''' been stored until PaymentSaveWithCv2AvsCheckCompleted reports success.
        ''' </summary>
        Public Overloads Sub PaymentSaveWithCv2AvsCheckAsync(ByVal mdsPayments As System.Data.DataSet, ByVal mdsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkStationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal boolUnallocated As Boolean, ByVal boolPLedger As Boolean, ByVal boolSLedger As Boolean, ByVal Now As Date, ByVal arrDsCv2Avs() As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentSaveWithCv2AvsCheckOperationCompleted Is Nothing) Then
                Me.PaymentSaveWithCv2AvsCheckOperationCompleted = AddressOf Me.OnPaymentSaveWithCv2AvsCheckOperationCompleted
            End If
            ' The DataSets are referenced in the argument array until the request is written.
            ' Changing them after this call and before completion may change what is sent.
            Me.InvokeAsync("PaymentSaveWithCv2AvsCheck", New Object() {mdsPayments, mdsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkStationID, FromDate, ToDate, boolUnallocated, boolPLedger, boolSLedger, Now, arrDsCv2Avs, strDealerCode}, Me.PaymentSaveWithCv2AvsCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the save outcome through PaymentSaveWithCv2AvsCheckCompleted. With no
        ''' subscriber, a failed save raises nothing anywhere.
        ''' </summary>
        Private Sub OnPaymentSaveWithCv2AvsCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentSaveWithCv2AvsCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentSaveWithCv2AvsCheckCompleted(Me, New PaymentSaveWithCv2AvsCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up vouchers by reference. The Boolean flag narrows the search, and the service
        ''' decides exactly how.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchVoucher", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchVoucher(ByVal VoucherReference As String, ByVal bOnlyOustanding As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values: reference, the outstanding-only flag and dealer code.
            Dim results() As Object = Me.Invoke("SearchVoucher", New Object() {VoucherReference, bOnlyOustanding, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub SearchVoucherAsync(ByVal VoucherReference As String, ByVal bOnlyOustanding As Boolean, ByVal strDealerCode As String)
            Me.SearchVoucherAsync(VoucherReference, bOnlyOustanding, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Stores the SearchVoucher callback on first use and starts the non-blocking call.
        ''' </summary>
        Public Overloads Sub SearchVoucherAsync(ByVal VoucherReference As String, ByVal bOnlyOustanding As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SearchVoucherOperationCompleted Is Nothing) Then
                Me.SearchVoucherOperationCompleted = AddressOf Me.OnSearchVoucherOperationCompleted
            End If
            ' Keeps the same three-value order as the blocking SearchVoucher.
            Me.InvokeAsync("SearchVoucher", New Object() {VoucherReference, bOnlyOustanding, strDealerCode}, Me.SearchVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SearchVoucherCompleted with the data copied from the base-class args.
        ''' </summary>
        Private Sub OnSearchVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchVoucherCompleted(Me, New SearchVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Summary report over a date range and a site. iVoucherVal and iGroupBy are passed through
        ''' unchanged for the service to interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GiftVoucherSummaryReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GiftVoucherSummaryReport(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values in signature order, ending with the dealer code like the other operations
            ' here.
            Dim results() As Object = Me.Invoke("GiftVoucherSummaryReport", New Object() {dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub GiftVoucherSummaryReportAsync(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String)
            Me.GiftVoucherSummaryReportAsync(dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily sets the GiftVoucherSummaryReport callback, then queues the call.
        ''' </summary>
        Public Overloads Sub GiftVoucherSummaryReportAsync(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GiftVoucherSummaryReportOperationCompleted Is Nothing) Then
                Me.GiftVoucherSummaryReportOperationCompleted = AddressOf Me.OnGiftVoucherSummaryReportOperationCompleted
            End If
            ' The element order must match the blocking GiftVoucherSummaryReport.
            Me.InvokeAsync("GiftVoucherSummaryReport", New Object() {dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode}, Me.GiftVoucherSummaryReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the completion data for GiftVoucherSummaryReportCompleted subscribers.
        ''' </summary>
        Private Sub OnGiftVoucherSummaryReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GiftVoucherSummaryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GiftVoucherSummaryReportCompleted(Me, New GiftVoucherSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Detail report with two separate date ranges, one for issue and one for redemption, plus
        ''' site, value and status filters. Both ranges are always sent, since Date cannot be
        ''' Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GiftVoucherDetailReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GiftVoucherDetailReport(ByVal dtIssuedDateFrom As Date, ByVal dtIssuedDateTo As Date, ByVal dtRedeemedDateFrom As Date, ByVal dtRedeemedDateTo As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iVoucherStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight values. The issued range comes first, then the redeemed range. Swapping the
            ' pairs would quietly filter on the wrong dates.
            Dim results() As Object = Me.Invoke("GiftVoucherDetailReport", New Object() {dtIssuedDateFrom, dtIssuedDateTo, dtRedeemedDateFrom, dtRedeemedDateTo, iSiteID, iVoucherVal, iVoucherStatus, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub GiftVoucherDetailReportAsync(ByVal dtIssuedDateFrom As Date, ByVal dtIssuedDateTo As Date, ByVal dtRedeemedDateFrom As Date, ByVal dtRedeemedDateTo As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iVoucherStatus As Integer, ByVal strDealerCode As String)
            Me.GiftVoucherDetailReportAsync(dtIssuedDateFrom, dtIssuedDateTo, dtRedeemedDateFrom, dtRedeemedDateTo, iSiteID, iVoucherVal, iVoucherStatus, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets the GiftVoucherDetailReport callback once and starts the call.
        ''' </summary>
        Public Overloads Sub GiftVoucherDetailReportAsync(ByVal dtIssuedDateFrom As Date, ByVal dtIssuedDateTo As Date, ByVal dtRedeemedDateFrom As Date, ByVal dtRedeemedDateTo As Date, ByVal iSiteID As Integer, ByVal iVoucherVal As Integer, ByVal iVoucherStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GiftVoucherDetailReportOperationCompleted Is Nothing) Then
                Me.GiftVoucherDetailReportOperationCompleted = AddressOf Me.OnGiftVoucherDetailReportOperationCompleted
            End If
            ' Same eight-value order as the blocking GiftVoucherDetailReport.
            Me.InvokeAsync("GiftVoucherDetailReport", New Object() {dtIssuedDateFrom, dtIssuedDateTo, dtRedeemedDateFrom, dtRedeemedDateTo, iSiteID, iVoucherVal, iVoucherStatus, strDealerCode}, Me.GiftVoucherDetailReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GiftVoucherDetailReportCompleted when at least one handler is attached.
        ''' </summary>
        Private Sub OnGiftVoucherDetailReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GiftVoucherDetailReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GiftVoucherDetailReportCompleted(Me, New GiftVoucherDetailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists allocations by allocation ID, source payment or target invoice. Which combinations
        ''' of IDs the service accepts is decided remotely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentAllocationList(ByVal PaymentAllocationID As Integer, ByVal AllocatedFromPaymentID As Integer, ByVal AllocatedToInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four values: allocation ID, from-payment ID, to-invoice ID and dealer code.
            Dim results() As Object = Me.Invoke("PaymentAllocationList", New Object() {PaymentAllocationID, AllocatedFromPaymentID, AllocatedToInvoiceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub PaymentAllocationListAsync(ByVal PaymentAllocationID As Integer, ByVal AllocatedFromPaymentID As Integer, ByVal AllocatedToInvoiceID As Integer, ByVal strDealerCode As String)
            Me.PaymentAllocationListAsync(PaymentAllocationID, AllocatedFromPaymentID, AllocatedToInvoiceID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily assigns the PaymentAllocationList callback and queues the call.
        ''' </summary>
        Public Overloads Sub PaymentAllocationListAsync(ByVal PaymentAllocationID As Integer, ByVal AllocatedFromPaymentID As Integer, ByVal AllocatedToInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentAllocationListOperationCompleted Is Nothing) Then
                Me.PaymentAllocationListOperationCompleted = AddressOf Me.OnPaymentAllocationListOperationCompleted
            End If
            ' Must stay in step with the blocking PaymentAllocationList's parameter order.
            Me.InvokeAsync("PaymentAllocationList", New Object() {PaymentAllocationID, AllocatedFromPaymentID, AllocatedToInvoiceID, strDealerCode}, Me.PaymentAllocationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the completion data on to PaymentAllocationListCompleted subscribers.
        ''' </summary>
        Private Sub OnPaymentAllocationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentAllocationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentAllocationListCompleted(Me, New PaymentAllocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches invoice data for one invoice ID within a dealer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceList(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two values: the invoice ID, then the dealer code.
            Dim results() As Object = Me.Invoke("InvoiceList", New Object() {iInvoiceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub InvoiceListAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            Me.InvoiceListAsync(iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the InvoiceList callback on first use and starts the non-blocking call.
        ''' </summary>
        Public Overloads Sub InvoiceListAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InvoiceListOperationCompleted Is Nothing) Then
                Me.InvoiceListOperationCompleted = AddressOf Me.OnInvoiceListOperationCompleted
            End If
            ' The order must match the blocking InvoiceList.
            Me.InvokeAsync("InvoiceList", New Object() {iInvoiceID, strDealerCode}, Me.InvoiceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InvoiceListCompleted with the results, error, cancellation flag and state copied
        ''' unchanged.
        ''' </summary>
        Private Sub OnInvoiceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InvoiceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoiceListCompleted(Me, New InvoiceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
