' Client-side SOAP calls to the wsMain service for customer categories, customer lists and
' reports, bank accounts, outstanding amounts, opportunities and account balances, each returning
' a DataSet. Most operations come as a blocking function that hands its arguments to the inherited
' Invoke, a pair of Async overloads that start the same call through InvokeAsync, and a private
' handler that turns the base class's InvokeCompletedEventArgs into an operation-specific
' completed event. The Async overloads share per-operation delegate fields that are filled on
' first use and then reused. Three customer-list calls send the cCalritroAuthenticationValue
' member as a SOAP header, and the credit-terms CustomerList overload travels under the message
' name CustomerList1 with its own wire element names.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCategoryList(ByVal iID As Integer, ByVal sCustomerType As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this call's SOAP settings by the name string and writes the array in
            ' the order of the method's parameters into a wrapped, literal body. It then blocks
            ' until the reply arrives, and a SOAP fault is raised here as an exception rather than
            ' returned. The array order must therefore match the parameter list. For example, iID
            ' 5 is written first, then sCustomerType, then strDealerCode, each as a child element
            ' named after its parameter.
            Dim results() As Object = Me.Invoke("CustomerCategoryList", New Object() {iID, sCustomerType, strDealerCode})
            ' Invoke returns the return value first, followed by any ByRef values, so element 0 is
            ' the deserialized DataSet. An empty result element gives Nothing here rather than an
            ' empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerCategoryListAsync(ByVal iID As Integer, ByVal sCustomerType As String, ByVal strDealerCode As String)
            ' Same as the overload below, with userState set to Nothing, so completion handlers
            ' cannot tell this call apart from other CustomerCategoryList calls by UserState.
            Me.CustomerCategoryListAsync(iID, sCustomerType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerCategoryListAsync(ByVal iID As Integer, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in the field, so
            ' later calls reuse that one instance instead of allocating a new delegate each time.
            If (Me.CustomerCategoryListOperationCompleted Is Nothing) Then
                Me.CustomerCategoryListOperationCompleted = AddressOf Me.OnCustomerCategoryListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the
            ' base class hands an InvokeCompletedEventArgs to the delegate, posted through the
            ' synchronization context that was current at this call, so a call started on a UI
            ' thread completes on that thread. The userState given here comes back unchanged in
            ' the event args and is the key CancelAsync uses to pick the call to cancel.
            Me.InvokeAsync("CustomerCategoryList", New Object() {iID, sCustomerType, strDealerCode}, Me.CustomerCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async CustomerCategoryList call finishes and adapts the base class's
        ''' generic completion data to the typed event this class exposes.
        ''' </summary>
        Private Sub OnCustomerCategoryListOperationCompleted(ByVal arg As Object)
            ' CustomerCategoryListCompletedEvent is the hidden delegate field Visual Basic creates
            ' for the event. Testing it first skips the cast and the allocation of the event args
            ' when no handler is attached.
            If (Not (Me.CustomerCategoryListCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object because it arrives through a SendOrPostCallback,
                ' but what InvokeAsync passes is InvokeCompletedEventArgs, so this cast matches
                ' the value the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. After a fault or
                ' a cancellation, Error or Cancelled is set, and handlers need to check them
                ' before reading the result from the typed args.
                RaiseEvent CustomerCategoryListCompleted(Me, New CustomerCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal sCustomertypeID As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized with its schema and as a diffgram, so each row's state
            ' (Added, Modified, Deleted) and its original values reach the service. The DataSet in
            ' element 0 is a new instance deserialized from the reply, not dsChanges itself, so
            ' any keys or values the service fills in must be read from the returned set.
            Dim results() As Object = Me.Invoke("CustomerCategorySave", New Object() {dsChanges, sCustomertypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal sCustomertypeID As String, ByVal strDealerCode As String)
            ' Starts the save with no userState, which leaves the caller no token to single this
            ' call out in the completed event or in CancelAsync.
            Me.CustomerCategorySaveAsync(dsChanges, sCustomertypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal sCustomertypeID As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built lazily and cached, so every CustomerCategorySave async call
            ' completes through the same OnCustomerCategorySaveOperationCompleted instance.
            If (Me.CustomerCategorySaveOperationCompleted Is Nothing) Then
                Me.CustomerCategorySaveOperationCompleted = AddressOf Me.OnCustomerCategorySaveOperationCompleted
            End If
            ' dsChanges is serialized as part of this call, so rows the caller changes after
            ' InvokeAsync returns may or may not be in the request. The DataSet is best left
            ' untouched until the completed event fires.
            Me.InvokeAsync("CustomerCategorySave", New Object() {dsChanges, sCustomertypeID, strDealerCode}, Me.CustomerCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished CustomerCategorySave call and republishes it as
        ''' CustomerCategorySaveCompleted for subscribers.
        ''' </summary>
        Private Sub OnCustomerCategorySaveOperationCompleted(ByVal arg As Object)
            ' When nobody has subscribed, the finished call is dropped silently, including any
            ' Error it carries, so a failed async save goes unnoticed without a handler.
            If (Not (Me.CustomerCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the same Results array Invoke would have returned, so the
                ' saved DataSet sits at index 0 when Error is Nothing and Cancelled is False.
                RaiseEvent CustomerCategorySaveCompleted(Me, New CustomerCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerReport(ByVal Name As String, ByVal CompanyName As String, ByVal PostCode As String, ByVal bActive As String, ByVal DealerCode As String, ByVal AccManager As Integer) As System.Data.DataSet
            ' bActive is sent as a string, not a Boolean, so the caller's text (for example "1" or
            ' "True") goes over the wire as given and its meaning is left to the service.
            ' AccManager is an Integer and always appears in the request, even when it is 0. Name,
            ' CompanyName and PostCode are written as elements in the order shown.
            Dim results() As Object = Me.Invoke("CustomerReport", New Object() {Name, CompanyName, PostCode, bActive, DealerCode, AccManager})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerReportAsync(ByVal Name As String, ByVal CompanyName As String, ByVal PostCode As String, ByVal bActive As String, ByVal DealerCode As String, ByVal AccManager As Integer)
            ' Passes Nothing as userState to the seven-argument overload, keeping the six filter
            ' values in the same order.
            Me.CustomerReportAsync(Name, CompanyName, PostCode, bActive, DealerCode, AccManager, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerReportAsync(ByVal Name As String, ByVal CompanyName As String, ByVal PostCode As String, ByVal bActive As String, ByVal DealerCode As String, ByVal AccManager As Integer, ByVal userState As Object)
            ' Cached on first use, like the other operations' completion delegates, so repeated
            ' report requests do not allocate new callbacks.
            If (Me.CustomerReportOperationCompleted Is Nothing) Then
                Me.CustomerReportOperationCompleted = AddressOf Me.OnCustomerReportOperationCompleted
            End If
            ' The six filters go into the array in the same order as in the blocking
            ' CustomerReport, so both paths produce the same request body for the same arguments.
            Me.InvokeAsync("CustomerReport", New Object() {Name, CompanyName, PostCode, bActive, DealerCode, AccManager}, Me.CustomerReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion data for CustomerReport into
        ''' CustomerReportCompleted.
        ''' </summary>
        Private Sub OnCustomerReportOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached, so an unobserved
            ' report result is discarded.
            If (Not (Me.CustomerReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a handler match this result to the request that started it when
                ' several reports run at once.
                RaiseEvent CustomerReportCompleted(Me, New CustomerReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerOutstandingAmountDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerOutstandingAmountDetail(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' CustomerID is an Integer and is always sent, so a caller passing 0 still sends an
            ' element with 0 rather than omitting it. The reading of such a value rests with the
            ' service.
            Dim results() As Object = Me.Invoke("CustomerOutstandingAmountDetail", New Object() {CustomerID, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerOutstandingAmountDetailAsync(ByVal CustomerID As Integer, ByVal DealerCode As String)
            ' Shorthand for the three-argument overload with no userState.
            Me.CustomerOutstandingAmountDetailAsync(CustomerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerOutstandingAmountDetailAsync(ByVal CustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The delegate is created only once per client instance and reused for every later
            ' outstanding-amount request.
            If (Me.CustomerOutstandingAmountDetailOperationCompleted Is Nothing) Then
                Me.CustomerOutstandingAmountDetailOperationCompleted = AddressOf Me.OnCustomerOutstandingAmountDetailOperationCompleted
            End If
            ' The two arguments are packed in the same order as the blocking call, CustomerID then
            ' DealerCode.
            Me.InvokeAsync("CustomerOutstandingAmountDetail", New Object() {CustomerID, DealerCode}, Me.CustomerOutstandingAmountDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts completion of the outstanding-amount request to
        ''' CustomerOutstandingAmountDetailCompleted.
        ''' </summary>
        Private Sub OnCustomerOutstandingAmountDetailOperationCompleted(ByVal arg As Object)
            ' Skips building event args entirely when no handler is registered.
            If (Not (Me.CustomerOutstandingAmountDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the result from the typed args. Error is set instead when the call
                ' failed, for example on a SOAP fault or a network error.
                RaiseEvent CustomerOutstandingAmountDetailCompleted(Me, New CustomerOutstandingAmountDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExistingBankDetailsFor", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExistingBankDetailsFor(ByVal BankSortCord As String, ByVal AccountNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' BankSortCord keeps its spelling because, in this wrapped literal style, the
            ' parameter name becomes the element name in the request body. Renaming the parameter
            ' would send a differently named element that the service would not match.
            Dim results() As Object = Me.Invoke("ExistingBankDetailsFor", New Object() {BankSortCord, AccountNumber, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExistingBankDetailsForAsync(ByVal BankSortCord As String, ByVal AccountNumber As String, ByVal strDealerCode As String)
            ' Calls the four-argument overload with userState Nothing.
            Me.ExistingBankDetailsForAsync(BankSortCord, AccountNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExistingBankDetailsForAsync(ByVal BankSortCord As String, ByVal AccountNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the completion callback for the bank-details lookup and keeps it for
            ' reuse.
            If (Me.ExistingBankDetailsForOperationCompleted Is Nothing) Then
                Me.ExistingBankDetailsForOperationCompleted = AddressOf Me.OnExistingBankDetailsForOperationCompleted
            End If
            ' Sends the sort code and account number as the strings given, with no trimming or
            ' formatting applied here.
            Me.InvokeAsync("ExistingBankDetailsFor", New Object() {BankSortCord, AccountNumber, strDealerCode}, Me.ExistingBankDetailsForOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished ExistingBankDetailsFor call into its typed completed event.
        ''' </summary>
        Private Sub OnExistingBankDetailsForOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the result of the lookup is not delivered anywhere.
            If (Not (Me.ExistingBankDetailsForCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet with any matching bank details is at index 0 of Results when the
                ' call succeeded.
                RaiseEvent ExistingBankDetailsForCompleted(Me, New ExistingBankDetailsForCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCustomerBankAccount", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCustomerBankAccount(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Fetches a customer's bank accounts as a DataSet. CustomerID goes first and
            ' strDealerCode second, matching the parameter order that names the request elements.
            Dim results() As Object = Me.Invoke("ListCustomerBankAccount", New Object() {CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCustomerBankAccountAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Delegates with userState Nothing.
            Me.ListCustomerBankAccountAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCustomerBankAccountAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached delegate means each ListCustomerBankAccount async call completes through
            ' the same handler instance.
            If (Me.ListCustomerBankAccountOperationCompleted Is Nothing) Then
                Me.ListCustomerBankAccountOperationCompleted = AddressOf Me.OnListCustomerBankAccountOperationCompleted
            End If
            ' The array order mirrors the blocking ListCustomerBankAccount so both paths send
            ' identical bodies.
            Me.InvokeAsync("ListCustomerBankAccount", New Object() {CustomerID, strDealerCode}, Me.ListCustomerBankAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished bank-account listing in ListCustomerBankAccountCompletedEventArgs.
        ''' </summary>
        Private Sub OnListCustomerBankAccountOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no handler is attached.
            If (Not (Me.ListCustomerBankAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received.
                RaiseEvent ListCustomerBankAccountCompleted(Me, New ListCustomerBankAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerBankAccountSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerBankAccountSave(ByVal dsChanges As System.Data.DataSet, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges travels as a diffgram, so deleted rows are sent with their original values
            ' and the service can act on them. CustomerID ties the changes to one customer, and
            ' the reply DataSet comes back as a fresh instance.
            Dim results() As Object = Me.Invoke("CustomerBankAccountSave", New Object() {dsChanges, CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerBankAccountSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Shorthand for the four-argument save with no userState.
            Me.CustomerBankAccountSaveAsync(dsChanges, CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerBankAccountSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is cached on the first async save and reused.
            If (Me.CustomerBankAccountSaveOperationCompleted Is Nothing) Then
                Me.CustomerBankAccountSaveOperationCompleted = AddressOf Me.OnCustomerBankAccountSaveOperationCompleted
            End If
            ' Like the blocking save, dsChanges is serialized during the call, so it should stay
            ' unchanged until CustomerBankAccountSaveCompleted fires.
            Me.InvokeAsync("CustomerBankAccountSave", New Object() {dsChanges, CustomerID, strDealerCode}, Me.CustomerBankAccountSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Publishes completion of the bank-account save as a typed event.
        ''' </summary>
        Private Sub OnCustomerBankAccountSaveOperationCompleted(ByVal arg As Object)
            ' An unobserved failed save raises nothing, because the event is skipped when it has
            ' no handler.
            If (Not (Me.CustomerBankAccountSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before using the returned DataSet.
                RaiseEvent CustomerBankAccountSaveCompleted(Me, New CustomerBankAccountSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListWithAccountSummary", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerListWithAccountSummary(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns the customer list together with account summary data as a DataSet, sent with
            ' iID and strDealerCode in that order.
            Dim results() As Object = Me.Invoke("CustomerListWithAccountSummary", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerListWithAccountSummaryAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            ' Uses userState Nothing.
            Me.CustomerListWithAccountSummaryAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerListWithAccountSummaryAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion callback once per client instance.
            If (Me.CustomerListWithAccountSummaryOperationCompleted Is Nothing) Then
                Me.CustomerListWithAccountSummaryOperationCompleted = AddressOf Me.OnCustomerListWithAccountSummaryOperationCompleted
            End If
            ' Sends the same two values as the blocking call, in the same order.
            Me.InvokeAsync("CustomerListWithAccountSummary", New Object() {iID, strDealerCode}, Me.CustomerListWithAccountSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts completion of CustomerListWithAccountSummary to its typed event.
        ''' </summary>
        Private Sub OnCustomerListWithAccountSummaryOperationCompleted(ByVal arg As Object)
            ' No event args are built when nobody is listening.
            If (Not (Me.CustomerListWithAccountSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The summary DataSet is at Results index 0 on success.
                RaiseEvent CustomerListWithAccountSummaryCompleted(Me, New CustomerListWithAccountSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerOpportunitySelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerOpportunitySelect(ByVal CustomerID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven values are sent positionally and must follow the parameter order exactly:
            ' CustomerID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode. The four
            ' Integer values are always written, even when 0, while the three strings are written
            ' as given.
            Dim results() As Object = Me.Invoke("CustomerOpportunitySelect", New Object() {CustomerID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerOpportunitySelectAsync(ByVal CustomerID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String)
            ' Forwards all seven values plus userState Nothing.
            Me.CustomerOpportunitySelectAsync(CustomerID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerOpportunitySelectAsync(ByVal CustomerID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The opportunity-select callback is created once and kept in its field.
            If (Me.CustomerOpportunitySelectOperationCompleted Is Nothing) Then
                Me.CustomerOpportunitySelectOperationCompleted = AddressOf Me.OnCustomerOpportunitySelectOperationCompleted
            End If
            ' Keeps the array in the same order as the blocking CustomerOpportunitySelect so both
            ' paths map values to the same elements.
            Me.InvokeAsync("CustomerOpportunitySelect", New Object() {CustomerID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode}, Me.CustomerOpportunitySelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts completion of CustomerOpportunitySelect into its typed event.
        ''' </summary>
        Private Sub OnCustomerOpportunitySelectOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached.
            If (Not (Me.CustomerOpportunitySelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState distinguishes concurrent opportunity requests in a shared handler.
                RaiseEvent CustomerOpportunitySelectCompleted(Me, New CustomerOpportunitySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountBalance", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountBalance(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Requests a customer's account balance, returned in a DataSet rather than as a
            ' number, so callers read it from the returned tables.
            Dim results() As Object = Me.Invoke("AccountBalance", New Object() {CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountBalanceAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Calls the overload below with userState Nothing.
            Me.AccountBalanceAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountBalanceAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the balance completion delegate after first use.
            If (Me.AccountBalanceOperationCompleted Is Nothing) Then
                Me.AccountBalanceOperationCompleted = AddressOf Me.OnAccountBalanceOperationCompleted
            End If
            ' CustomerID and strDealerCode are sent in the same order as the blocking call.
            Me.InvokeAsync("AccountBalance", New Object() {CustomerID, strDealerCode}, Me.AccountBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Publishes completion of the balance request as AccountBalanceCompleted.
        ''' </summary>
        Private Sub OnAccountBalanceOperationCompleted(ByVal arg As Object)
            ' No event args are built when there are no subscribers.
            If (Not (Me.AccountBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The balance DataSet is at Results index 0 when Error is Nothing.
                RaiseEvent AccountBalanceCompleted(Me, New AccountBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeader("cCalritroAuthenticationValue")> _
        Public Function CustomerList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute makes this call send the value of the member named
            ' cCalritroAuthenticationValue as a SOAP header. The name is a string resolved by
            ' reflection, so renaming that member breaks the call at run time, not at compile
            ' time. Calls without this attribute send no such header.
            Dim results() As Object = Me.Invoke("CustomerList", New Object() {iID, strDealerCode})
            ' The header is sent with the request only. The SoapHeader attribute's direction
            ' defaults to In, so nothing from the reply is copied back into
            ' cCalritroAuthenticationValue.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with userState Nothing.
            Me.CustomerListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion callback for the two-argument CustomerList once and reuses it.
            If (Me.CustomerListOperationCompleted Is Nothing) Then
                Me.CustomerListOperationCompleted = AddressOf Me.OnCustomerListOperationCompleted
            End If
            ' InvokeAsync finds the same metadata by the name "CustomerList" as the blocking call,
            ' so the async request carries the authentication header too.
            Me.InvokeAsync("CustomerList", New Object() {iID, strDealerCode}, Me.CustomerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CustomerListCompleted for the two-argument CustomerList call only. The
        ''' credit-terms overload reports through CustomerList1Completed.
        ''' </summary>
        Private Sub OnCustomerListOperationCompleted(ByVal arg As Object)
            ' Skips the cast and allocation when no handler is attached.
            If (Not (Me.CustomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The customer list DataSet is at Results index 0 on success.
                RaiseEvent CustomerListCompleted(Me, New CustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeader("cCalritroAuthenticationValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListWithCreditTerms", RequestElementName:="CustomerListWithCreditTerms", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerListWithCreditTermsResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethod(MessageName:="CustomerList1")> _
        Public Function CustomerList(ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerListWithCreditTermsResult")> System.Data.DataSet
            ' This overload shares the name CustomerList with the one above, so the base class
            ' tells them apart by the MessageName CustomerList1 given in the WebMethod attribute.
            ' The string passed to Invoke must match it, or the lookup fails at run time. On the
            ' wire, the request is wrapped in CustomerListWithCreditTerms and the result is read
            ' from CustomerListWithCreditTermsResult.
            Dim results() As Object = Me.Invoke("CustomerList1", New Object() {iID, bCheckCreditTerms, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerList1Async(ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            ' The Async methods use the CustomerList1 name because Visual Basic overloads must
            ' differ in parameters, and the two CustomerList variants would otherwise collide.
            Me.CustomerList1Async(iID, bCheckCreditTerms, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerList1Async(ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Has its own cached delegate, separate from the two-argument CustomerList, so each
            ' variant raises its own completed event.
            If (Me.CustomerList1OperationCompleted Is Nothing) Then
                Me.CustomerList1OperationCompleted = AddressOf Me.OnCustomerList1OperationCompleted
            End If
            ' Uses the same "CustomerList1" lookup string as the blocking overload, so the
            ' credit-terms element names and the authentication header apply here too.
            Me.InvokeAsync("CustomerList1", New Object() {iID, bCheckCreditTerms, strDealerCode}, Me.CustomerList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts completion of the credit-terms list to CustomerList1Completed.
        ''' </summary>
        Private Sub OnCustomerList1OperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.CustomerList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results index 0 holds the DataSet read from the
                ' CustomerListWithCreditTermsResult element.
                RaiseEvent CustomerList1Completed(Me, New CustomerList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeader("cCalritroAuthenticationValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListHeaderOnly", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerListHeaderOnly(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the same authentication header as both CustomerList overloads, taken from
            ' cCalritroAuthenticationValue when the call is made. Changing that member between
            ' calls changes what each later call sends.
            Dim results() As Object = Me.Invoke("CustomerListHeaderOnly", New Object() {iID, strDealerCode})
            ' Element 0 is the returned DataSet, or Nothing if the reply's result element is
            ' empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerListHeaderOnlyAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.CustomerListHeaderOnlyAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerListHeaderOnlyAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate for the header-only list is bound on the first async call and reused
            ' afterwards.
            If (Me.CustomerListHeaderOnlyOperationCompleted Is Nothing) Then
                Me.CustomerListHeaderOnlyOperationCompleted = AddressOf Me.OnCustomerListHeaderOnlyOperationCompleted
            End If
            ' InvokeAsync looks up the metadata by the same "CustomerListHeaderOnly" string as the
            ' blocking method, so the request carries the authentication header and uses the same
            ' element names.
            Me.InvokeAsync("CustomerListHeaderOnly", New Object() {iID, strDealerCode}, Me.CustomerListHeaderOnlyOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
