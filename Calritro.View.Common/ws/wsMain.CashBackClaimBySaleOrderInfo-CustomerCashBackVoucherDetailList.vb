' Client-side calls to a SOAP web service, covering cash-back claims, vouchers, stop flags and
' their history, export lookups, and customer cash-back statements. Most operations have two
' forms. The blocking form passes the operation name and an argument array, in declared order, to
' Invoke and casts slot 0 of the reply. The event-based form starts InvokeAsync with a
' per-operation callback delegate that is created on first use and then reused. When the call
' finishes, a private handler repackages the framework's completion record into the operation's
' own event args and raises its event.
Option Strict On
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
		Public Overloads Sub CashBackClaimInfoAsync(ByVal CashBackVoucherRefference As String, ByVal CurrentDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
			' The callback delegate is built only on the first asynchronous call and kept in the
			' field, so later CashBackClaimInfo calls on this instance reuse the same delegate.
			If (Me.CashBackClaimInfoOperationCompleted Is Nothing) Then
				' AddressOf binds to this instance's handler, so a call started here completes
				' through this proxy's own event.
				Me.CashBackClaimInfoOperationCompleted = AddressOf Me.OnCashBackClaimInfoOperationCompleted
			End If
			' The base protocol finds the SOAP metadata by this name, so the string must match a
			' method of this class exactly. The array is matched to parameters by position, so
			' voucher reference, date and dealer code must keep this order. userState comes back
			' unchanged in the completed event args, which lets a caller tell overlapping calls
			' apart.
			Me.InvokeAsync("CashBackClaimInfo", New Object() {CashBackVoucherRefference, CurrentDate, strDealerCode}, Me.CashBackClaimInfoOperationCompleted, userState)
		End Sub
		
		''' <summary>
		''' Runs when the asynchronous CashBackClaimInfo call finishes; it only repackages the
		''' framework's completion record.
		''' </summary>
		Private Sub OnCashBackClaimInfoOperationCompleted(ByVal arg As Object)
			' The event's hidden backing field is Nothing while no handler is attached. In that
			' case the reply is dropped and no event args are built.
			If (Not (Me.CashBackClaimInfoCompletedEvent) Is Nothing) Then
				' Option Strict requires the explicit cast; an argument of any other type would
				' throw InvalidCastException here.
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' Results, Error, Cancelled and UserState pass through as received. The event is
				' raised even when Error is set or Cancelled is true.
				RaiseEvent CashBackClaimInfoCompleted(Me, New CashBackClaimInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimBySaleOrderInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackClaimBySaleOrderInfo(ByVal SaleOrderRefference As String, ByVal strDealerCode As String) As System.Data.DataSet
			' Blocks the calling thread for the whole round trip, and a SOAP fault surfaces as an
			' exception from Invoke. In wrapped literal style the XML element names come from the
			' parameter names, so renaming SaleOrderRefference or strDealerCode changes what the
			' service receives.
			Dim results() As Object = Me.Invoke("CashBackClaimBySaleOrderInfo", New Object() {SaleOrderRefference, strDealerCode})
			' Slot 0 holds the return value. If it is Nothing the cast yields Nothing, so callers
			' should test the DataSet before reading its tables.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackClaimBySaleOrderInfoAsync(ByVal SaleOrderRefference As String, ByVal strDealerCode As String)
			' This overload passes Nothing as userState, so the completed event reports Nothing
			' and cannot be matched to this request by state.
			Me.CashBackClaimBySaleOrderInfoAsync(SaleOrderRefference, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackClaimBySaleOrderInfoAsync(ByVal SaleOrderRefference As String, ByVal strDealerCode As String, ByVal userState As Object)
			' Same lazy setup as the other operations: one delegate per operation, created on the
			' first asynchronous call and kept for the instance's lifetime.
			If (Me.CashBackClaimBySaleOrderInfoOperationCompleted Is Nothing) Then
				Me.CashBackClaimBySaleOrderInfoOperationCompleted = AddressOf Me.OnCashBackClaimBySaleOrderInfoOperationCompleted
			End If
			' Arguments go out in the same order as in the blocking CashBackClaimBySaleOrderInfo,
			' so both paths send identical requests.
			Me.InvokeAsync("CashBackClaimBySaleOrderInfo", New Object() {SaleOrderRefference, strDealerCode}, Me.CashBackClaimBySaleOrderInfoOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackClaimBySaleOrderInfoOperationCompleted(ByVal arg As Object)
			' With no subscriber attached, the finished call produces nothing the caller can
			' observe.
			If (Not (Me.CashBackClaimBySaleOrderInfoCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' The whole Results array is wrapped. For this operation the DataSet sits in slot
				' 0, as in the blocking form.
				RaiseEvent CashBackClaimBySaleOrderInfoCompleted(Me, New CashBackClaimBySaleOrderInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VoucherInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function VoucherInfo(ByVal CashBackVoucherRefference As String, ByVal strDealerCode As String) As System.Data.DataSet
			' Sends the voucher reference and dealer code as a two-element array and waits for the
			' reply before returning.
			Dim results() As Object = Me.Invoke("VoucherInfo", New Object() {CashBackVoucherRefference, strDealerCode})
			' Example: a reply whose slot 0 is a DataSet returns that DataSet. A reply whose slot
			' 0 holds some other type throws InvalidCastException at this cast.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub VoucherInfoAsync(ByVal CashBackVoucherRefference As String, ByVal strDealerCode As String)
			' Forwards to the three-argument overload with a Nothing user state.
			Me.VoucherInfoAsync(CashBackVoucherRefference, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub VoucherInfoAsync(ByVal CashBackVoucherRefference As String, ByVal strDealerCode As String, ByVal userState As Object)
			' The VoucherInfo delegate field is separate from the other operations' fields, so
			' each operation's completions reach only its own handler.
			If (Me.VoucherInfoOperationCompleted Is Nothing) Then
				Me.VoucherInfoOperationCompleted = AddressOf Me.OnVoucherInfoOperationCompleted
			End If
			' The operation name string and argument order must stay in step with the blocking
			' VoucherInfo above.
			Me.InvokeAsync("VoucherInfo", New Object() {CashBackVoucherRefference, strDealerCode}, Me.VoucherInfoOperationCompleted, userState)
		End Sub
		
		Private Sub OnVoucherInfoOperationCompleted(ByVal arg As Object)
			' Raising only when a handler exists avoids building event args that nobody would
			' read.
			If (Not (Me.VoucherInfoCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' The VoucherInfoCompleted event carries the same user state object that was
				' handed to InvokeAsync.
				RaiseEvent VoucherInfoCompleted(Me, New VoucherInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackClaimSave(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal bByCheque As Boolean, ByVal ChequeNo As String, ByVal bUseCashBackBank As Boolean, ByVal strDealerCode As String) As Boolean
			' Twelve values are sent and mapped by position, so TotalPayment must stay second and
			' strDealerCode last. Only slot 0 of the reply is read, so any change the service
			' makes to the serialized dsCashBack never reaches the caller's DataSet.
			Dim results() As Object = Me.Invoke("CashBackClaimSave", New Object() {dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, bByCheque, ChequeNo, bUseCashBackBank, strDealerCode})
			' Converting a Nothing slot to Boolean gives False, so False covers both a False reply
			' and an empty one.
			Return CType(results(0),Boolean)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackClaimSaveAsync(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal bByCheque As Boolean, ByVal ChequeNo As String, ByVal bUseCashBackBank As Boolean, ByVal strDealerCode As String)
			' The argument list is identical to the blocking form, plus a Nothing user state.
			Me.CashBackClaimSaveAsync(dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, bByCheque, ChequeNo, bUseCashBackBank, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackClaimSaveAsync(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal bByCheque As Boolean, ByVal ChequeNo As String, ByVal bUseCashBackBank As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
			' Checking for Nothing keeps the delegate created once, even when many saves are
			' started on the same instance.
			If (Me.CashBackClaimSaveOperationCompleted Is Nothing) Then
				Me.CashBackClaimSaveOperationCompleted = AddressOf Me.OnCashBackClaimSaveOperationCompleted
			End If
			' ChequeNo is sent whatever bByCheque holds; this method neither checks nor clears it.
			Me.InvokeAsync("CashBackClaimSave", New Object() {dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, bByCheque, ChequeNo, bUseCashBackBank, strDealerCode}, Me.CashBackClaimSaveOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackClaimSaveOperationCompleted(ByVal arg As Object)
			' No subscriber means the save's outcome, including any error, goes unobserved.
			If (Not (Me.CashBackClaimSaveCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' A save that faulted still raises this event, carrying the exception in Error
				' rather than throwing it here.
				RaiseEvent CashBackClaimSaveCompleted(Me, New CashBackClaimSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimBySaleOrderSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackClaimBySaleOrderSave(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal dsAllocation As System.Data.DataSet, ByRef iInvoiceID As Integer, ByVal dsDisplay As System.Data.DataSet, ByVal bDirectPayment As Boolean, ByVal strDealerCode As String) As Boolean
			' iInvoiceID is declared ByRef, so its current value goes out as the tenth element and
			' the service's value for it comes back in the reply.
			Dim results() As Object = Me.Invoke("CashBackClaimBySaleOrderSave", New Object() {dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, dsAllocation, iInvoiceID, dsDisplay, bDirectPayment, strDealerCode})
			' Slot 1 carries the returned invoice ID and is written to the caller's variable
			' before the Boolean is returned. Example: sending 0 and receiving {True, 1024} leaves
			' iInvoiceID at 1024 and returns True. A Nothing in slot 1 converts to 0.
			iInvoiceID = CType(results(1),Integer)
			' The success flag stays in slot 0 as for the other operations; the out value does not
			' shift it.
			Return CType(results(0),Boolean)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackClaimBySaleOrderSaveAsync(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal dsAllocation As System.Data.DataSet, ByVal iInvoiceID As Integer, ByVal dsDisplay As System.Data.DataSet, ByVal bDirectPayment As Boolean, ByVal strDealerCode As String)
			' The asynchronous overloads take iInvoiceID ByVal, so the caller's variable is never
			' updated on this path. A returned invoice ID can reach the caller only through the
			' Results array given to the completed event.
			Me.CashBackClaimBySaleOrderSaveAsync(dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, dsAllocation, iInvoiceID, dsDisplay, bDirectPayment, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackClaimBySaleOrderSaveAsync(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal dsAllocation As System.Data.DataSet, ByVal iInvoiceID As Integer, ByVal dsDisplay As System.Data.DataSet, ByVal bDirectPayment As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
			' Lazy creation of the callback, matching the other operations.
			If (Me.CashBackClaimBySaleOrderSaveOperationCompleted Is Nothing) Then
				Me.CashBackClaimBySaleOrderSaveOperationCompleted = AddressOf Me.OnCashBackClaimBySaleOrderSaveOperationCompleted
			End If
			' The thirteen arguments must keep the same positions as in the blocking save, because
			' the service maps them by position.
			Me.InvokeAsync("CashBackClaimBySaleOrderSave", New Object() {dsCashBack, TotalPayment, EmployeeID, SiteID, WorkStationID, ShiftID, CurrencyID, Comment, dsAllocation, iInvoiceID, dsDisplay, bDirectPayment, strDealerCode}, Me.CashBackClaimBySaleOrderSaveOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackClaimBySaleOrderSaveOperationCompleted(ByVal arg As Object)
			' The event raises only when a handler is attached.
			If (Not (Me.CashBackClaimBySaleOrderSaveCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' The whole Results array, including any returned invoice ID, is handed to the
				' event args unchanged.
				RaiseEvent CashBackClaimBySaleOrderSaveCompleted(Me, New CashBackClaimBySaleOrderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackOnStop", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackOnStop(ByVal iConnectionComponentID As Integer, ByVal bOnStop As Boolean, ByVal UpdatedDate As Date, ByVal UpdatedEmployeeID As Integer, ByVal dsHistoryChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
			' Sends the component ID, the flag, the update date and employee, a history DataSet
			' and the dealer code, in that order.
			Dim results() As Object = Me.Invoke("CashBackOnStop", New Object() {iConnectionComponentID, bOnStop, UpdatedDate, UpdatedEmployeeID, dsHistoryChanges, strDealerCode})
			' A Nothing slot 0 converts to False here, just as in the other Boolean-returning
			' calls.
			Return CType(results(0),Boolean)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackOnStopAsync(ByVal iConnectionComponentID As Integer, ByVal bOnStop As Boolean, ByVal UpdatedDate As Date, ByVal UpdatedEmployeeID As Integer, ByVal dsHistoryChanges As System.Data.DataSet, ByVal strDealerCode As String)
			' Forwards with a Nothing user state.
			Me.CashBackOnStopAsync(iConnectionComponentID, bOnStop, UpdatedDate, UpdatedEmployeeID, dsHistoryChanges, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackOnStopAsync(ByVal iConnectionComponentID As Integer, ByVal bOnStop As Boolean, ByVal UpdatedDate As Date, ByVal UpdatedEmployeeID As Integer, ByVal dsHistoryChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
			' Creates the CashBackOnStop delegate once and keeps it for every later call.
			If (Me.CashBackOnStopOperationCompleted Is Nothing) Then
				Me.CashBackOnStopOperationCompleted = AddressOf Me.OnCashBackOnStopOperationCompleted
			End If
			' The history DataSet is serialized into the request; this method sends it as given
			' and does not check it for Nothing.
			Me.InvokeAsync("CashBackOnStop", New Object() {iConnectionComponentID, bOnStop, UpdatedDate, UpdatedEmployeeID, dsHistoryChanges, strDealerCode}, Me.CashBackOnStopOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackOnStopOperationCompleted(ByVal arg As Object)
			' No handler means no event args are built.
			If (Not (Me.CashBackOnStopCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' The Error and Cancelled values from the framework are passed on untouched.
				RaiseEvent CashBackOnStopCompleted(Me, New CashBackOnStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackStopHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackStopHistoryList(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
			' Sends the component ID and dealer code and blocks until the reply arrives.
			Dim results() As Object = Me.Invoke("CashBackStopHistoryList", New Object() {iConnectionComponentID, strDealerCode})
			' Nothing in slot 0 yields Nothing, so an empty reply must be handled by the caller.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackStopHistoryListAsync(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String)
			' Forwards to the overload that takes userState, passing Nothing.
			Me.CashBackStopHistoryListAsync(iConnectionComponentID, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackStopHistoryListAsync(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
			' Created on first use and reused afterwards.
			If (Me.CashBackStopHistoryListOperationCompleted Is Nothing) Then
				Me.CashBackStopHistoryListOperationCompleted = AddressOf Me.OnCashBackStopHistoryListOperationCompleted
			End If
			' The name string must match the blocking CashBackStopHistoryList method for the base
			' protocol's lookup to succeed.
			Me.InvokeAsync("CashBackStopHistoryList", New Object() {iConnectionComponentID, strDealerCode}, Me.CashBackStopHistoryListOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackStopHistoryListOperationCompleted(ByVal arg As Object)
			If (Not (Me.CashBackStopHistoryListCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' Raises CashBackStopHistoryListCompleted with the reply's results and the
				' caller's state.
				RaiseEvent CashBackStopHistoryListCompleted(Me, New CashBackStopHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackExportLoadLookups", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackExportLoadLookups(ByVal strDealerCode As String) As System.Data.DataSet
			' The dealer code is the only argument; everything in the returned DataSet comes from
			' the service.
			Dim results() As Object = Me.Invoke("CashBackExportLoadLookups", New Object() {strDealerCode})
			' Callers should test the result for Nothing before use.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackExportLoadLookupsAsync(ByVal strDealerCode As String)
			' Forwards with a Nothing user state.
			Me.CashBackExportLoadLookupsAsync(strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackExportLoadLookupsAsync(ByVal strDealerCode As String, ByVal userState As Object)
			' Same one-time delegate creation as the other operations.
			If (Me.CashBackExportLoadLookupsOperationCompleted Is Nothing) Then
				Me.CashBackExportLoadLookupsOperationCompleted = AddressOf Me.OnCashBackExportLoadLookupsOperationCompleted
			End If
			' A single-element array carries the dealer code.
			Me.InvokeAsync("CashBackExportLoadLookups", New Object() {strDealerCode}, Me.CashBackExportLoadLookupsOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackExportLoadLookupsOperationCompleted(ByVal arg As Object)
			' The event is raised only when a handler is attached.
			If (Not (Me.CashBackExportLoadLookupsCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				RaiseEvent CashBackExportLoadLookupsCompleted(Me, New CashBackExportLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackExport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CashBackExport(ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal WithDetails As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
			' Seven values are sent in order. This method does not check that DateFrom comes
			' before DateTo, and WithDetails is passed through unchanged.
			Dim results() As Object = Me.Invoke("CashBackExport", New Object() {StatusID, SiteID, ChannelID, DateFrom, DateTo, WithDetails, strDealerCode})
			' The cast to DataSet is the only processing done on the reply.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CashBackExportAsync(ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal WithDetails As Boolean, ByVal strDealerCode As String)
			' Forwards with a Nothing user state.
			Me.CashBackExportAsync(StatusID, SiteID, ChannelID, DateFrom, DateTo, WithDetails, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CashBackExportAsync(ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal WithDetails As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
			' The CashBackExport delegate is created lazily and kept.
			If (Me.CashBackExportOperationCompleted Is Nothing) Then
				Me.CashBackExportOperationCompleted = AddressOf Me.OnCashBackExportOperationCompleted
			End If
			' The argument order must match the blocking CashBackExport, since the service reads
			' the values by position.
			Me.InvokeAsync("CashBackExport", New Object() {StatusID, SiteID, ChannelID, DateFrom, DateTo, WithDetails, strDealerCode}, Me.CashBackExportOperationCompleted, userState)
		End Sub
		
		Private Sub OnCashBackExportOperationCompleted(ByVal arg As Object)
			If (Not (Me.CashBackExportCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' Raises CashBackExportCompleted with the reply's results, error, cancellation
				' flag and the caller's state.
				RaiseEvent CashBackExportCompleted(Me, New CashBackExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CustomerCashBackDetails(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
			' Sends the customer ID, the date range and the dealer code, and blocks until the
			' reply arrives.
			Dim results() As Object = Me.Invoke("CustomerCashBackDetails", New Object() {iCustomerID, dtFromDate, dtToDate, strDealerCode})
			' Slot 0 is cast to DataSet; a Nothing reply stays Nothing.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CustomerCashBackDetailsAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String)
			' Forwards with a Nothing user state.
			Me.CustomerCashBackDetailsAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CustomerCashBackDetailsAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
			' Created once per instance on first use.
			If (Me.CustomerCashBackDetailsOperationCompleted Is Nothing) Then
				Me.CustomerCashBackDetailsOperationCompleted = AddressOf Me.OnCustomerCashBackDetailsOperationCompleted
			End If
			' The order customer, from-date, to-date, dealer code matches the blocking form.
			Me.InvokeAsync("CustomerCashBackDetails", New Object() {iCustomerID, dtFromDate, dtToDate, strDealerCode}, Me.CustomerCashBackDetailsOperationCompleted, userState)
		End Sub
		
		Private Sub OnCustomerCashBackDetailsOperationCompleted(ByVal arg As Object)
			If (Not (Me.CustomerCashBackDetailsCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' Passes the framework's results on unchanged.
				RaiseEvent CustomerCashBackDetailsCompleted(Me, New CustomerCashBackDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackStatement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CustomerCashBackStatement(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal bIsSummary As Boolean) As System.Data.DataSet
			' Here bIsSummary follows strDealerCode, unlike most other operations where the dealer
			' code is last; this position must match the service's parameter order.
			Dim results() As Object = Me.Invoke("CustomerCashBackStatement", New Object() {iCustomerID, dtFromDate, dtToDate, strDealerCode, bIsSummary})
			' The same DataSet cast is used whether bIsSummary is True or False.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
		'''<remarks/>
		Public Overloads Sub CustomerCashBackStatementAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal bIsSummary As Boolean)
			' Forwards all five arguments plus a Nothing user state.
			Me.CustomerCashBackStatementAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, bIsSummary, Nothing)
		End Sub
		
		'''<remarks/>
		Public Overloads Sub CustomerCashBackStatementAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal bIsSummary As Boolean, ByVal userState As Object)
			' One-time delegate creation for this operation.
			If (Me.CustomerCashBackStatementOperationCompleted Is Nothing) Then
				Me.CustomerCashBackStatementOperationCompleted = AddressOf Me.OnCustomerCashBackStatementOperationCompleted
			End If
			' bIsSummary keeps its fifth position on the asynchronous path as well.
			Me.InvokeAsync("CustomerCashBackStatement", New Object() {iCustomerID, dtFromDate, dtToDate, strDealerCode, bIsSummary}, Me.CustomerCashBackStatementOperationCompleted, userState)
		End Sub
		
		Private Sub OnCustomerCashBackStatementOperationCompleted(ByVal arg As Object)
			If (Not (Me.CustomerCashBackStatementCompletedEvent) Is Nothing) Then
				Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
				' Raises CustomerCashBackStatementCompleted with the results and the caller's
				' state.
				RaiseEvent CustomerCashBackStatementCompleted(Me, New CustomerCashBackStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
			End If
		End Sub
		
		'''<remarks/>
		<System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackVoucherDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
		Public Function CustomerCashBackVoucherDetailList(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
			' Sends the component ID and dealer code and waits for the reply before returning.
			Dim results() As Object = Me.Invoke("CustomerCashBackVoucherDetailList", New Object() {iConnectionComponentID, strDealerCode})
			' Like the other DataSet calls, slot 0 is cast directly, so an empty reply returns
			' Nothing.
			Return CType(results(0),System.Data.DataSet)
		End Function
		
	End Class
	
End Namespace
