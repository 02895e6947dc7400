' Client-side SOAP calls for eleven remote operations, each returning a DataSet, all built on one
' three-part pattern. A blocking function packs its arguments into an object array in signature
' order, calls Invoke and casts the first result. Two background overloads follow: the short one
' forwards Nothing as userState, and the long one creates the operation's completion delegate on
' first use, stores it in a private field and passes it to InvokeAsync. When the call ends, a
' private handler rewraps the base-class InvokeCompletedEventArgs into the operation's own event
' arguments. It raises the operation's completed event only if handlers are attached.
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
        ''' Each of these eleven fields caches the SendOrPostCallback for one operation; it stays
        ''' Nothing until the first background call of that operation creates it, and every later
        ''' call on the same proxy instance reuses that delegate.
        ''' </summary>
        Private CustomerAccountDetailSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The fields are per instance, so two proxy objects each build their own delegate for the
        ''' same operation.
        ''' </summary>
        Private CustomerAccountDetailSelectForFoerignCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgedDebtorReportSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgedDebtorReportPrintOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AgedDebtorGridSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerExternalConnectionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerExternalConnectionsReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BandListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StatusListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerAllLookupDataDataLoadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeadAllDataLoadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The first string is the SOAPAction sent with the request, and the two namespaces qualify
        ''' the wrapper elements; with Literal use and Wrapped style the seven parameters travel as
        ''' child elements of one element named after the operation, so these strings must match the
        ''' service description exactly for the request to reach this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAccountDetailSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountDetailSelect(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name passed as a string, so the
            ' string must equal the VB method name; renaming one without the other compiles but
            ' fails at run time. The array is matched to the parameters by position: CustomerID
            ' lands at index 0, FromDate at 1 and strDealerCode at 6, so reordering the signature
            ' needs the same change here. On a SOAP fault or transport error Invoke throws instead
            ' of returning.
            Dim results() As Object = Me.Invoke("CustomerAccountDetailSelect", New Object() {CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, strDealerCode})
            ' results holds the return value at index 0, followed by any ByRef parameters; there
            ' are none here, so only index 0 is read. CType throws InvalidCastException if the
            ' element is not a DataSet, and a Nothing element yields Nothing, which callers must
            ' allow for.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no userState; it supplies Nothing, so completions of calls
        ''' started this way cannot be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub CustomerAccountDetailSelectAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal strDealerCode As String)
            Me.CustomerAccountDetailSelectAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call in the background and returns at once; the result arrives only through
        ''' the CustomerAccountDetailSelectCompleted event, so a handler should be attached before
        ''' calling. userState is handed back unchanged in the event arguments and is the key
        ''' CancelAsync takes to cancel this particular call.
        ''' </summary>
        Public Overloads Sub CustomerAccountDetailSelectAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation: the delegate is built on the first background call and kept in the
            ' field, so later calls reuse it instead of allocating a new one.
            If (Me.CustomerAccountDetailSelectOperationCompleted Is Nothing) Then
                Me.CustomerAccountDetailSelectOperationCompleted = AddressOf Me.OnCustomerAccountDetailSelectOperationCompleted
            End If
            ' Uses the same name string and argument order as the blocking form. The base class
            ' serialises the array and sends it, then posts the callback through the
            ' synchronization context captured when the call was made, so a call started on a UI
            ' thread has its handler run on that thread.
            Me.InvokeAsync("CustomerAccountDetailSelect", New Object() {CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, strDealerCode}, Me.CustomerAccountDetailSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object typed as Object because SendOrPostCallback takes a single
        ''' Object argument; it runs for success, failure and cancellation alike.
        ''' </summary>
        Private Sub OnCustomerAccountDetailSelectOperationCompleted(ByVal arg As Object)
            ' CustomerAccountDetailSelectCompletedEvent is the hidden delegate field VB creates
            ' for the event; testing it skips building event arguments when nobody has subscribed,
            ' and in that case the result is discarded.
            If (Not (Me.CustomerAccountDetailSelectCompletedEvent) Is Nothing) Then
                ' The argument is the InvokeCompletedEventArgs that the base class supplies to the
                ' callback given to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed in that order to the
                ' operation's own args type, so a handler sees a failed call through Error rather
                ' than as an exception thrown from this method.
                RaiseEvent CustomerAccountDetailSelectCompleted(Me, New CustomerAccountDetailSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two lines with &amp; and a line continuation; the
        ''' halves are joined at compile time into one unbroken URI, so any edit must keep them
        ''' contiguous.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAccountDetailSelectForFoerignCu"& _ 
            "stomers", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountDetailSelectForFoerignCustomers(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal bUseCustomersCurrency As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight arguments: this differs from the previous operation only by
            ' bUseCustomersCurrency at index 6, which pushes strDealerCode to index 7; the order
            ' must stay in step with the signature.
            Dim results() As Object = Me.Invoke("CustomerAccountDetailSelectForFoerignCustomers", New Object() {CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, bUseCustomersCurrency, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState, keeping all eight arguments in
        ''' the same order.
        ''' </summary>
        Public Overloads Sub CustomerAccountDetailSelectForFoerignCustomersAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal bUseCustomersCurrency As Boolean, ByVal strDealerCode As String)
            Me.CustomerAccountDetailSelectForFoerignCustomersAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, bUseCustomersCurrency, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, so completions of this operation raise only its own event
        ''' and never CustomerAccountDetailSelectCompleted, even though the argument lists are
        ''' almost the same.
        ''' </summary>
        Public Overloads Sub CustomerAccountDetailSelectForFoerignCustomersAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal bOnlyPurchaseLedger As Boolean, ByVal bOnlySalesLedger As Boolean, ByVal bUseCustomersCurrency As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAccountDetailSelectForFoerignCustomersOperationCompleted Is Nothing) Then
                Me.CustomerAccountDetailSelectForFoerignCustomersOperationCompleted = AddressOf Me.OnCustomerAccountDetailSelectForFoerignCustomersOperationCompleted
            End If
            Me.InvokeAsync("CustomerAccountDetailSelectForFoerignCustomers", New Object() {CustomerID, FromDate, ToDate, bOnlyUnallocated, bOnlyPurchaseLedger, bOnlySalesLedger, bUseCustomersCurrency, strDealerCode}, Me.CustomerAccountDetailSelectForFoerignCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerAccountDetailSelectForFoerignCustomersOperationCompleted(ByVal arg As Object)
            ' Like every handler in this class, it drops the completion silently when the event
            ' has no subscribers.
            If (Not (Me.CustomerAccountDetailSelectForFoerignCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerAccountDetailSelectForFoerignCustomersCompleted(Me, New CustomerAccountDetailSelectForFoerignCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameters mix Integer, Decimal, Short and Boolean, and they are serialised by their
        ''' declared types. Changing ReportOptionID or GroupByOptionID from Short to another type
        ''' therefore changes the request and would need the same change on the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorReportSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgedDebtorReportSelect(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Worked example: AgedDebtorReportSelect(42, 90, 500D, 1, 2, 3, True, code) builds
            ' {42, 90, 500D, 1S, 2S, 3, True, code}; the Short and Decimal values keep their types
            ' inside the Object array because boxing preserves them.
            Dim results() As Object = Me.Invoke("AgedDebtorReportSelect", New Object() {CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Callers that start several aged-debtor reports at once should use the overload below
        ''' with a distinct userState, since this one gives every call the same Nothing state.
        ''' </summary>
        Public Overloads Sub AgedDebtorReportSelectAsync(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal strDealerCode As String)
            Me.AgedDebtorReportSelectAsync(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AgedDebtorReportSelectAsync(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Checks and fills only AgedDebtorReportSelectOperationCompleted; each operation has
            ' its own field, so creating one delegate never creates another.
            If (Me.AgedDebtorReportSelectOperationCompleted Is Nothing) Then
                Me.AgedDebtorReportSelectOperationCompleted = AddressOf Me.OnAgedDebtorReportSelectOperationCompleted
            End If
            Me.InvokeAsync("AgedDebtorReportSelect", New Object() {CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, strDealerCode}, Me.AgedDebtorReportSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgedDebtorReportSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgedDebtorReportSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the whole result array, not just the DataSet, so the
                ' DataSet is still at index 0 inside what the new args object receives.
                RaiseEvent AgedDebtorReportSelectCompleted(Me, New AgedDebtorReportSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustomerIDs is a single String passed through unchanged; the proxy neither splits nor
        ''' checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorReportPrint", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgedDebtorReportPrint(ByVal CustomerIDs As String, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AgedDebtorReportPrint", New Object() {CustomerIDs, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AgedDebtorReportPrintAsync(ByVal CustomerIDs As String, ByVal strDealerCode As String)
            Me.AgedDebtorReportPrintAsync(CustomerIDs, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-callback pattern; only the operation name and the two-element
        ''' array differ.
        ''' </summary>
        Public Overloads Sub AgedDebtorReportPrintAsync(ByVal CustomerIDs As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AgedDebtorReportPrintOperationCompleted Is Nothing) Then
                Me.AgedDebtorReportPrintOperationCompleted = AddressOf Me.OnAgedDebtorReportPrintOperationCompleted
            End If
            Me.InvokeAsync("AgedDebtorReportPrint", New Object() {CustomerIDs, strDealerCode}, Me.AgedDebtorReportPrintOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgedDebtorReportPrintOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgedDebtorReportPrintCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AgedDebtorReportPrintCompleted(Me, New AgedDebtorReportPrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CreditAmount is Decimal and FromDate is Date; both are value types, so neither can be
        ''' sent as Nothing, and a Date left at its default is sent as DateTime.MinValue rather than
        ''' omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorGridSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgedDebtorGridSelect(ByVal CustomerID As Integer, ByVal CreditAmount As Decimal, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order: CustomerID, CreditAmount, FromDate, strDealerCode. Swapping CreditAmount and
            ' FromDate in the signature without changing this array still compiles, because the
            ' array is Object, and fails only when serialised.
            Dim results() As Object = Me.Invoke("AgedDebtorGridSelect", New Object() {CustomerID, CreditAmount, FromDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AgedDebtorGridSelectAsync(ByVal CustomerID As Integer, ByVal CreditAmount As Decimal, ByVal FromDate As Date, ByVal strDealerCode As String)
            Me.AgedDebtorGridSelectAsync(CustomerID, CreditAmount, FromDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AgedDebtorGridSelectAsync(ByVal CustomerID As Integer, ByVal CreditAmount As Decimal, ByVal FromDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AgedDebtorGridSelectOperationCompleted Is Nothing) Then
                Me.AgedDebtorGridSelectOperationCompleted = AddressOf Me.OnAgedDebtorGridSelectOperationCompleted
            End If
            Me.InvokeAsync("AgedDebtorGridSelect", New Object() {CustomerID, CreditAmount, FromDate, strDealerCode}, Me.AgedDebtorGridSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgedDebtorGridSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgedDebtorGridSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AgedDebtorGridSelectCompleted(Me, New AgedDebtorGridSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only a customer ID and the dealer code. In every operation here strDealerCode is
        ''' the last argument, so a new parameter inserted before it in a signature must also be
        ''' inserted before it in the array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerExternalConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerExternalConnectionList(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CustomerExternalConnectionList", New Object() {CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerExternalConnectionListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            Me.CustomerExternalConnectionListAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomerExternalConnectionListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerExternalConnectionListOperationCompleted Is Nothing) Then
                Me.CustomerExternalConnectionListOperationCompleted = AddressOf Me.OnCustomerExternalConnectionListOperationCompleted
            End If
            Me.InvokeAsync("CustomerExternalConnectionList", New Object() {CustomerID, strDealerCode}, Me.CustomerExternalConnectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerExternalConnectionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerExternalConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerExternalConnectionListCompleted(Me, New CustomerExternalConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest call in the class has eleven parameters: two Date ranges and a Decimal fee
        ''' range, then three Integer IDs and the dealer code. Nothing on this side checks that a
        ''' From value is not after its To value; the pairs are sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerExternalConnectionsReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerExternalConnectionsReport(ByVal NetworkID As Integer, ByVal RenewalFromDate As Date, ByVal RenewalTodate As Date, ByVal CallBackDateFrom As Date, ByVal CallBackDateTo As Date, ByVal FeeFrom As Decimal, ByVal FeeTo As Decimal, ByVal BandID As Integer, ByVal StatusID As Integer, ByVal iDealerManager As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Index map for the array: 0 NetworkID, 1-2 renewal dates, 3-4 call-back dates, 5-6
            ' fees, 7 BandID, 8 StatusID, 9 iDealerManager, 10 strDealerCode; a missing or extra
            ' element makes Invoke fail at run time.
            Dim results() As Object = Me.Invoke("CustomerExternalConnectionsReport", New Object() {NetworkID, RenewalFromDate, RenewalTodate, CallBackDateFrom, CallBackDateTo, FeeFrom, FeeTo, BandID, StatusID, iDealerManager, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes all eleven values through in order and adds Nothing as the twelfth, userState.
        ''' </summary>
        Public Overloads Sub CustomerExternalConnectionsReportAsync(ByVal NetworkID As Integer, ByVal RenewalFromDate As Date, ByVal RenewalTodate As Date, ByVal CallBackDateFrom As Date, ByVal CallBackDateTo As Date, ByVal FeeFrom As Decimal, ByVal FeeTo As Decimal, ByVal BandID As Integer, ByVal StatusID As Integer, ByVal iDealerManager As Integer, ByVal strDealerCode As String)
            Me.CustomerExternalConnectionsReportAsync(NetworkID, RenewalFromDate, RenewalTodate, CallBackDateFrom, CallBackDateTo, FeeFrom, FeeTo, BandID, StatusID, iDealerManager, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomerExternalConnectionsReportAsync(ByVal NetworkID As Integer, ByVal RenewalFromDate As Date, ByVal RenewalTodate As Date, ByVal CallBackDateFrom As Date, ByVal CallBackDateTo As Date, ByVal FeeFrom As Decimal, ByVal FeeTo As Decimal, ByVal BandID As Integer, ByVal StatusID As Integer, ByVal iDealerManager As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerExternalConnectionsReportOperationCompleted Is Nothing) Then
                Me.CustomerExternalConnectionsReportOperationCompleted = AddressOf Me.OnCustomerExternalConnectionsReportOperationCompleted
            End If
            ' This array must be kept identical to the one in the blocking call above; the two are
            ' separate literals, so editing one does not update the other.
            Me.InvokeAsync("CustomerExternalConnectionsReport", New Object() {NetworkID, RenewalFromDate, RenewalTodate, CallBackDateFrom, CallBackDateTo, FeeFrom, FeeTo, BandID, StatusID, iDealerManager, strDealerCode}, Me.CustomerExternalConnectionsReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerExternalConnectionsReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerExternalConnectionsReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerExternalConnectionsReportCompleted(Me, New CustomerExternalConnectionsReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BandList and StatusList below have the same shape, one Integer ID plus the dealer code;
        ''' what a given ID value such as zero selects is decided by the service, not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BandList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BandList(ByVal BandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("BandList", New Object() {BandID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub BandListAsync(ByVal BandID As Integer, ByVal strDealerCode As String)
            Me.BandListAsync(BandID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BandListAsync(ByVal BandID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BandListOperationCompleted Is Nothing) Then
                Me.BandListOperationCompleted = AddressOf Me.OnBandListOperationCompleted
            End If
            Me.InvokeAsync("BandList", New Object() {BandID, strDealerCode}, Me.BandListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBandListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BandListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BandListCompleted(Me, New BandListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StatusList(ByVal StatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two-element shape as BandList, with StatusID at index 0.
            Dim results() As Object = Me.Invoke("StatusList", New Object() {StatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StatusListAsync(ByVal StatusID As Integer, ByVal strDealerCode As String)
            Me.StatusListAsync(StatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub StatusListAsync(ByVal StatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StatusListOperationCompleted Is Nothing) Then
                Me.StatusListOperationCompleted = AddressOf Me.OnStatusListOperationCompleted
            End If
            Me.InvokeAsync("StatusList", New Object() {StatusID, strDealerCode}, Me.StatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.StatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StatusListCompleted(Me, New StatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation whose argument array has a single element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAllLookupDataDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAllLookupDataDataLoad(ByVal strDealerCode As String) As System.Data.DataSet
            ' The array is still needed here, because Invoke always takes parameters as an Object
            ' array.
            Dim results() As Object = Me.Invoke("CustomerAllLookupDataDataLoad", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerAllLookupDataDataLoadAsync(ByVal strDealerCode As String)
            Me.CustomerAllLookupDataDataLoadAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomerAllLookupDataDataLoadAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAllLookupDataDataLoadOperationCompleted Is Nothing) Then
                Me.CustomerAllLookupDataDataLoadOperationCompleted = AddressOf Me.OnCustomerAllLookupDataDataLoadOperationCompleted
            End If
            Me.InvokeAsync("CustomerAllLookupDataDataLoad", New Object() {strDealerCode}, Me.CustomerAllLookupDataDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerAllLookupDataDataLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAllLookupDataDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerAllLookupDataDataLoadCompleted(Me, New CustomerAllLookupDataDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only this operation sends the cCalritroAuthenticationValue SOAP header. It is read from
        ''' the proxy member of that name when the call is made, for both the blocking and the
        ''' background form, so it must be set before calling. Because the member is named by a
        ''' string, renaming it breaks the call at run time, not at compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadAllDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function LeadAllDataLoad(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SOAP header is not in this array; the array carries only iLeadID at index 0 and
            ' strDealerCode at index 1, matching the two parameters.
            Dim results() As Object = Me.Invoke("LeadAllDataLoad", New Object() {iLeadID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LeadAllDataLoadAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            Me.LeadAllDataLoadAsync(iLeadID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadAllDataLoadAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadAllDataLoadOperationCompleted Is Nothing) Then
                Me.LeadAllDataLoadOperationCompleted = AddressOf Me.OnLeadAllDataLoadOperationCompleted
            End If
            Me.InvokeAsync("LeadAllDataLoad", New Object() {iLeadID, strDealerCode}, Me.LeadAllDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadAllDataLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadAllDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Last of the eleven handlers and identical in shape; another operation added to
                ' this class follows the same pattern, with its own callback field, blocking
                ' function, two overloads and handler.
                RaiseEvent LeadAllDataLoadCompleted(Me, New LeadAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
