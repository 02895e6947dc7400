Option Strict On
Option Explicit On


Namespace wsCustomerAPI
    
    ''' <summary>
    ''' Client proxy for the customer SOAP service. Every operation has three forms: a blocking
    ''' call, an Async call with an optional userState, and a private completion handler that raises
    ''' the matching Completed event. The SOAP action and namespace strings on each method must
    ''' match the service contract exactly, or the server will not route the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CustomerServiceSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModelBase))>  _
    Public Class CustomerService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each completion callback starts as Nothing. It is created on the first Async call of its
        ''' operation and then reused, so one delegate instance serves every later call of that
        ''' operation.
        ''' </summary>
        Private CustomerSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion delegate for CustomerSelect. It stays Nothing until
        ''' CustomerSelectAsync first runs, then points at OnCustomerSelectOperationCompleted for
        ''' the life of this proxy.
        ''' </summary>
        Private CustomerSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CustomerSelectV2Async fills this on first use and points it at
        ''' OnCustomerSelectV2OperationCompleted. It is kept apart from the CustomerSelect callback,
        ''' so each operation raises only its own event.
        ''' </summary>
        Private CustomerSelectV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CustomerListAsync fills this on first use. Each operation has its own field because one
        ''' shared delegate would route a list result to whichever Completed event that delegate
        ''' raises.
        ''' </summary>
        Private CustomerListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CommissionStatementListAsync. AccountStatementList uses the same request and
        ''' response types but keeps its own callback below, so the two results never reach each
        ''' other's handlers.
        ''' </summary>
        Private CommissionStatementListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by AccountStatementListAsync and bound to
        ''' OnAccountStatementListOperationCompleted.
        ''' </summary>
        Private AccountStatementListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CommissionStatementDetailListAsync. The handler it points to raises
        ''' CommissionStatementDetailListCompleted.
        ''' </summary>
        Private CommissionStatementDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by SelfBillListAsync on its first call and reused after that.
        ''' </summary>
        Private SelfBillListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by SelfBillSelectAsync. SelfBillDetailList takes the same SelfBill input but has
        ''' its own field, so a summary result and a detail result are reported through different
        ''' events.
        ''' </summary>
        Private SelfBillSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by SelfBillDetailListAsync and bound to OnSelfBillDetailListOperationCompleted.
        ''' </summary>
        Private SelfBillDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerCreditDetailsSelectAsync on its first call.
        ''' </summary>
        Private CustomerCreditDetailsSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by ContactCategoryListAsync, the operation whose request carries only the
        ''' authentication.
        ''' </summary>
        Private ContactCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by ContactCategorySaveListAsync. Its result type matches ContactCategoryList, but
        ''' the separate callback keeps the save result on ContactCategorySaveListCompleted.
        ''' </summary>
        Private ContactCategorySaveListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerSalesHistorySelectAsync on its first call.
        ''' </summary>
        Private CustomerSalesHistorySelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerHistorySelectAsync, which returns the history summary rather than any
        ''' of the detail searches below.
        ''' </summary>
        Private CustomerHistorySelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerHistorySaleDetailSearchAsync. Each of the five history detail searches
        ''' keeps its own field, even though all of them take CustomerHistorySearchParams.
        ''' </summary>
        Private CustomerHistorySaleDetailSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerHistoryConnectionDetailSearchAsync and bound to its own handler.
        ''' </summary>
        Private CustomerHistoryConnectionDetailSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerHistoryCampaignDetailSearchAsync and bound to its own handler.
        ''' </summary>
        Private CustomerHistoryCampaignDetailSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerHistoryAccountDetailSearchAsync and bound to its own handler.
        ''' </summary>
        Private CustomerHistoryAccountDetailSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerHistoryAllDetailSearchAsync, whose result wraps a byte array.
        ''' </summary>
        Private CustomerHistoryAllDetailSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerAddressListAsync on its first call.
        ''' </summary>
        Private CustomerAddressListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerListForMerchandisingAsync on its first call.
        ''' </summary>
        Private CustomerListForMerchandisingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by CustomerSelectForMerchandisingAsync. A new operation needs a field like this
        ''' one, an event, a handler and both Async overloads, all using the same operation name
        ''' string as the blocking method.
        ''' </summary>
        Private CustomerSelectForMerchandisingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen the credentials mode. The Url setter reads this flag and
        ''' leaves UseDefaultCredentials alone when it is True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from application settings. Default credentials are turned on only
        ''' when that address is a localhost port of 1024 or above.
        ''' </summary>
        Public Sub New()
            ' Visual Basic requires the base constructor call to come first. The Url and
            ' credentials writes below act on base state that this call sets up.
            MyBase.New
            ' This assignment goes through the shadowed Url setter. At this point MyBase.Url is
            ' still unset, so the setter cannot clear the credentials.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsCustomerAPI_CustomerService
            ' Reads back through the shadowed getter, which returns MyBase.Url. If the setting is
            ' empty or Nothing, the check returns False and the Else branch marks the credentials
            ' as explicit. If the setting is not a valid absolute URI, the Uri constructor throws
            ' and the proxy is never created. For example, a localhost setting on port 8080 takes
            ' the first branch, while localhost with no port counts as port 80 for http and takes
            ' the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed property, which also sets
                ' useDefaultCredentialsSetExplicitly to True.
                Me.UseDefaultCredentials = true
                ' This must come after the line above. It resets the flag the shadowed setter just
                ' set, so the credentials count as automatic. A later change of Url to a non-local
                ' address will then clear them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote endpoint from settings counts as an explicit choice. Url changes after
                ' construction will therefore never alter UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides. Code that holds this object through a
        ''' SoapHttpClientProtocol or WebClientProtocol reference calls the base Url directly and
        ''' skips the credentials rule below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Nothing is cached here. The value is whatever the base property holds, including
                ' a value written through a base-typed reference that skipped the setter below.
                Return MyBase.Url
            End Get
            Set
                ' The test reads MyBase.Url before it is replaced, so it compares the old address
                ' with the new one. Credentials are cleared only on a move from local to
                ' non-local, and only while they are still automatic. For example, localhost:8080
                ' to a remote host clears them, while remote to remote or localhost to localhost
                ' leaves them as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to the base property so the explicit flag stays False. Going through
                    ' the shadowed setter would mark the value as chosen by the caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' This assignment must stay after the check above, because the check needs the
                ' previous address.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows, so the explicit flag is set only when this property is used through a
        ''' CustomerService reference. Setting it through a base-typed reference leaves the flag
        ''' unchanged, and a later Url change may then clear the value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value, which the Url setter may have cleared without touching
                ' the explicit flag. Reading this property never changes the flag.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Writes the base property directly, so no Url rule runs here. The only other
                ' effect of this setter is the flag update that follows, which the constructor
                ' undoes for a local endpoint.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, True or False, counts as explicit. From here on the Url setter
                ' never changes credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only for calls started with the matching Async method. Blocking
        ''' calls return their result directly and raise nothing.
        ''' </summary>
        Public Event CustomerSaveCompleted As CustomerSaveCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnCustomerSelectOperationCompleted after a CustomerSelectAsync call. Its
        ''' arguments wrap the same response array whose element 0 the blocking CustomerSelect
        ''' returns as BusinessObjectOutOfCustomer.
        ''' </summary>
        Public Event CustomerSelectCompleted As CustomerSelectCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for CustomerSelectV2Async calls. The payload corresponds to
        ''' BusinessObjectOutOfCustomer, the same type CustomerSelect delivers.
        ''' </summary>
        Public Event CustomerSelectV2Completed As CustomerSelectV2CompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerListAsync calls. It carries the response array together with Error,
        ''' Cancelled and the caller's userState.
        ''' </summary>
        Public Event CustomerListCompleted As CustomerListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CommissionStatementListAsync. The payload corresponds to
        ''' BusinessObjectOutOfStatement.
        ''' </summary>
        Public Event CommissionStatementListCompleted As CommissionStatementListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AccountStatementListAsync. A handler attached to the commission event never
        ''' sees these results, even though the payload type is the same.
        ''' </summary>
        Public Event AccountStatementListCompleted As AccountStatementListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CommissionStatementDetailListAsync. The payload corresponds to
        ''' BusinessObjectOutOfCommissionStatementDetail.
        ''' </summary>
        Public Event CommissionStatementDetailListCompleted As CommissionStatementDetailListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SelfBillListAsync. The payload corresponds to BusinessObjectOutOfSelfBill.
        ''' </summary>
        Public Event SelfBillListCompleted As SelfBillListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SelfBillSelectAsync. The payload corresponds to
        ''' BusinessObjectOutOfSelfBillSummary.
        ''' </summary>
        Public Event SelfBillSelectCompleted As SelfBillSelectCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SelfBillDetailListAsync. The payload corresponds to
        ''' BusinessObjectOutOfSelfBillDetail.
        ''' </summary>
        Public Event SelfBillDetailListCompleted As SelfBillDetailListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerCreditDetailsSelectAsync. The payload corresponds to
        ''' BusinessObjectOutOfCustomerCreditDetails.
        ''' </summary>
        Public Event CustomerCreditDetailsSelectCompleted As CustomerCreditDetailsSelectCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ContactCategoryListAsync. The payload corresponds to
        ''' BusinessObjectOutOfContactCategory.
        ''' </summary>
        Public Event ContactCategoryListCompleted As ContactCategoryListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ContactCategorySaveListAsync. The payload type matches
        ''' ContactCategoryListCompleted, but this event has its own subscriber list.
        ''' </summary>
        Public Event ContactCategorySaveListCompleted As ContactCategorySaveListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerSalesHistorySelectAsync. The payload corresponds to
        ''' BusinessObjectOutOfCustomerSalesHistory.
        ''' </summary>
        Public Event CustomerSalesHistorySelectCompleted As CustomerSalesHistorySelectCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerHistorySelectAsync. The payload corresponds to
        ''' BusinessObjectOutOfCustomerHistorySummary.
        ''' </summary>
        Public Event CustomerHistorySelectCompleted As CustomerHistorySelectCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the sale detail search. The payload corresponds to
        ''' BusinessObjectOutOfSaleOrderDetail.
        ''' </summary>
        Public Event CustomerHistorySaleDetailSearchCompleted As CustomerHistorySaleDetailSearchCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the connection detail search. The payload corresponds to
        ''' BusinessObjectOutOfConnection.
        ''' </summary>
        Public Event CustomerHistoryConnectionDetailSearchCompleted As CustomerHistoryConnectionDetailSearchCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the campaign detail search. The payload corresponds to
        ''' BusinessObjectOutOfCampaign.
        ''' </summary>
        Public Event CustomerHistoryCampaignDetailSearchCompleted As CustomerHistoryCampaignDetailSearchCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the account detail search. The payload corresponds to
        ''' BusinessObjectOutOfInvoice.
        ''' </summary>
        Public Event CustomerHistoryAccountDetailSearchCompleted As CustomerHistoryAccountDetailSearchCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the all-detail search. The payload corresponds to
        ''' BusinessObjectOutOfArrayOfByte, whose bytes this proxy never reads.
        ''' </summary>
        Public Event CustomerHistoryAllDetailSearchCompleted As CustomerHistoryAllDetailSearchCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerAddressListAsync. The payload corresponds to
        ''' BusinessObjectOutOfAddress.
        ''' </summary>
        Public Event CustomerAddressListCompleted As CustomerAddressListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerListForMerchandisingAsync. The payload corresponds to
        ''' BusinessObjectOutOfCustomer.
        ''' </summary>
        Public Event CustomerListForMerchandisingCompleted As CustomerListForMerchandisingCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CustomerSelectForMerchandisingAsync. The payload corresponds to
        ''' BusinessObjectOutOfCustomer, like the merchandising list.
        ''' </summary>
        Public Event CustomerSelectForMerchandisingCompleted As CustomerSelectForMerchandisingCompletedEventHandler
        
        ''' <summary>
        ''' The operation is document/literal and wrapped. The parameters are sent as child elements
        ''' named after the parameters, inside an element named after the method. Renaming pCustomer
        ''' or pAuthentication therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSave(ByVal pCustomer As Customer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomer
            ' Invoke finds this method's SOAP settings by the name string, which must equal the
            ' method's own name. The array must list the arguments in the same order as the
            ' signature. Invoke blocks until the response arrives, and a SOAP fault comes back as
            ' an exception rather than a result.
            Dim results() As Object = Me.Invoke("CustomerSave", New Object() {pCustomer, pAuthentication})
            ' With a wrapped response the single return value is always element 0.
            Return CType(results(0),BusinessObjectOutOfCustomer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event cannot tell this call apart from
        ''' other calls that also passed no state.
        ''' </summary>
        Public Overloads Sub CustomerSaveAsync(ByVal pCustomer As Customer, ByVal pAuthentication As Authentication)
            ' Delegating to the three-argument overload means the cached-callback setup and the
            ' InvokeAsync call live in one place, so both forms behave the same apart from the
            ' state.
            Me.CustomerSaveAsync(pCustomer, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in the Completed event arguments. It is also the key
        ''' that CancelAsync uses to cancel this call.
        ''' </summary>
        Public Overloads Sub CustomerSaveAsync(ByVal pCustomer As Customer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Checked on every call, but only the first call in this proxy's lifetime finds
            ' Nothing. Later calls skip the assignment and reuse the delegate.
            If (Me.CustomerSaveOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the callback raises events on
                ' the proxy that started the call and not on any other CustomerService.
                Me.CustomerSaveOperationCompleted = AddressOf Me.OnCustomerSaveOperationCompleted
            End If
            ' Returns at once. The result is delivered later to the callback, through the
            ' synchronization context that was current when the call started. On a Windows Forms
            ' UI thread, that means the handler runs on the UI thread.
            Me.InvokeAsync("CustomerSave", New Object() {pCustomer, pAuthentication}, Me.CustomerSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync produced. It repackages them into
        ''' the operation's typed event arguments.
        ''' </summary>
        Private Sub OnCustomerSaveOperationCompleted(ByVal arg As Object)
            ' CustomerSaveCompletedEvent is the backing field of the event. With no subscriber,
            ' nothing is raised, and the result is discarded along with any error or cancellation.
            If (Not (Me.CustomerSaveCompletedEvent) Is Nothing) Then
                ' The event arguments carry Error and Cancelled alongside Results, so a handler
                ' should check both before it reads the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy. The four values are copied from InvokeAsync's
                ' arguments with no checks here, so a failed or cancelled call still reaches
                ' subscribers through this same line.
                RaiseEvent CustomerSaveCompleted(Me, New CustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a whole Customer as the lookup input. CustomerSelectV2 takes CustomerSelectParams
        ''' instead, and both return the same wrapper type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSelect(ByVal pCustomer As Customer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomer
            ' Same shape as CustomerSave. The name string selects the CustomerSelect SOAP
            ' settings, and pCustomer must stay ahead of pAuthentication to match the signature. A
            ' SOAP fault or a transport failure throws from here.
            Dim results() As Object = Me.Invoke("CustomerSelect", New Object() {pCustomer, pAuthentication})
            ' If element 0 is Nothing, CType passes Nothing through rather than throwing, so
            ' callers should test the result. A value of another runtime type raises
            ' InvalidCastException instead.
            Return CType(results(0),BusinessObjectOutOfCustomer)
        End Function
        
        ''' <summary>
        ''' Short form for callers with no state to track. It hands Nothing to the three-argument
        ''' overload as userState.
        ''' </summary>
        Public Overloads Sub CustomerSelectAsync(ByVal pCustomer As Customer, ByVal pAuthentication As Authentication)
            ' Forwarding keeps one code path, so the lazy callback creation happens whichever
            ' overload a caller uses first.
            Me.CustomerSelectAsync(pCustomer, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as CustomerSaveAsync, with its own cached callback and event.
        ''' </summary>
        Public Overloads Sub CustomerSelectAsync(ByVal pCustomer As Customer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The field is never reset to Nothing, so this test passes at most once per proxy.
            If (Me.CustomerSelectOperationCompleted Is Nothing) Then
                ' Binds the CustomerSelect handler to this instance. It is reused by every later
                ' CustomerSelectAsync call on the same proxy.
                Me.CustomerSelectOperationCompleted = AddressOf Me.OnCustomerSelectOperationCompleted
            End If
            ' The argument order matches the blocking CustomerSelect. The call returns at once,
            ' and userState becomes the key CancelAsync uses to find this call.
            Me.InvokeAsync("CustomerSelect", New Object() {pCustomer, pAuthentication}, Me.CustomerSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called with the InvokeCompletedEventArgs that InvokeAsync built, on the synchronization
        ''' context captured when the call began.
        ''' </summary>
        Private Sub OnCustomerSelectOperationCompleted(ByVal arg As Object)
            ' An empty backing field means no subscriber, and the result, error and cancellation
            ' flag are then dropped.
            If (Not (Me.CustomerSelectCompletedEvent) Is Nothing) Then
                ' Option Strict needs an explicit conversion from Object. The delegate that leads
                ' here is only handed to InvokeAsync, which passes InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from the results array, error, cancellation flag and
                ' userState, in that order, and raises CustomerSelectCompleted.
                RaiseEvent CustomerSelectCompleted(Me, New CustomerSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V2 takes a CustomerSelectParams but returns the same BusinessObjectOutOfCustomer as
        ''' CustomerSelect. Callers can read both results the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerSelectV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSelectV2(ByVal pSelectParams As CustomerSelectParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomer
            ' The input is the CustomerSelectParams object rather than a Customer. It is placed
            ' first so that it lines up with the first parameter of the signature.
            Dim results() As Object = Me.Invoke("CustomerSelectV2", New Object() {pSelectParams, pAuthentication})
            ' Element 0 is cast to the same wrapper as CustomerSelect. Nothing passes through
            ' unchanged.
            Return CType(results(0),BusinessObjectOutOfCustomer)
        End Function
        
        ''' <summary>
        ''' Two-argument form. The call can be cancelled only in whatever way CancelAsync treats a
        ''' Nothing key.
        ''' </summary>
        Public Overloads Sub CustomerSelectV2Async(ByVal pSelectParams As CustomerSelectParams, ByVal pAuthentication As Authentication)
            ' Forwards to the overload that owns the callback setup.
            Me.CustomerSelectV2Async(pSelectParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback pattern as CustomerSelectAsync, with the V2 field and event.
        ''' </summary>
        Public Overloads Sub CustomerSelectV2Async(ByVal pSelectParams As CustomerSelectParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' True only on the first V2 async call made through this proxy.
            If (Me.CustomerSelectV2OperationCompleted Is Nothing) Then
                ' Caches the V2 handler so later calls do not allocate a new delegate.
                Me.CustomerSelectV2OperationCompleted = AddressOf Me.OnCustomerSelectV2OperationCompleted
            End If
            ' The name string must equal "CustomerSelectV2" exactly, or InvokeAsync cannot find
            ' the method's SOAP settings.
            Me.InvokeAsync("CustomerSelectV2", New Object() {pSelectParams, pAuthentication}, Me.CustomerSelectV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a CustomerSelectV2Async call finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnCustomerSelectV2OperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed to CustomerSelectV2Completed.
            If (Not (Me.CustomerSelectV2CompletedEvent) Is Nothing) Then
                ' Recovers the base completion arguments from the untyped callback parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerSelectV2Completed with the typed wrapper around those four
                ' values.
                RaiseEvent CustomerSelectV2Completed(Me, New CustomerSelectV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The list and the single-record operations share the BusinessObjectOutOfCustomer result
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerList(ByVal pSearchParams As CustomerSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomer
            ' Sends the search parameters and authentication in signature order. A fault comes
            ' back as an exception and not as a result object.
            Dim results() As Object = Me.Invoke("CustomerList", New Object() {pSearchParams, pAuthentication})
            ' Element 0 holds the list wrapper. A Nothing element reaches the caller as Nothing.
            Return CType(results(0),BusinessObjectOutOfCustomer)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no userState.
        ''' </summary>
        Public Overloads Sub CustomerListAsync(ByVal pSearchParams As CustomerSearchParams, ByVal pAuthentication As Authentication)
            ' The whole job is done by the three-argument overload.
            Me.CustomerListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' First use sets up the CustomerList callback, and every call then starts a background
        ''' request.
        ''' </summary>
        Public Overloads Sub CustomerListAsync(ByVal pSearchParams As CustomerSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Lazy creation of the cached delegate for CustomerList.
            If (Me.CustomerListOperationCompleted Is Nothing) Then
                ' Binds OnCustomerListOperationCompleted to this proxy.
                Me.CustomerListOperationCompleted = AddressOf Me.OnCustomerListOperationCompleted
            End If
            ' Arguments follow the blocking method's order. The method returns before the response
            ' arrives.
            Me.InvokeAsync("CustomerList", New Object() {pSearchParams, pAuthentication}, Me.CustomerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion point for CustomerListAsync calls.
        ''' </summary>
        Private Sub OnCustomerListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome is discarded.
            If (Not (Me.CustomerListCompletedEvent) Is Nothing) Then
                ' Converts the untyped argument back to the base completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerListCompleted with results, error, cancellation flag and
                ' userState.
                RaiseEvent CustomerListCompleted(Me, New CustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Commission and account statements take the same StatementSearchParam and return the same
        ''' BusinessObjectOutOfStatement. Only the SOAP action tells the two apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommissionStatementList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementList(ByVal pSearchParam As StatementSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfStatement
            ' pSearchParam goes before pAuthentication. The "CommissionStatementList" string is
            ' what separates this request from AccountStatementList on the wire.
            Dim results() As Object = Me.Invoke("CommissionStatementList", New Object() {pSearchParam, pAuthentication})
            ' Casts element 0 to BusinessObjectOutOfStatement.
            Return CType(results(0),BusinessObjectOutOfStatement)
        End Function
        
        ''' <summary>
        ''' No-state overload for commission statements.
        ''' </summary>
        Public Overloads Sub CommissionStatementListAsync(ByVal pSearchParam As StatementSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CommissionStatementListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the commission statement callback and event.
        ''' </summary>
        Public Overloads Sub CommissionStatementListAsync(ByVal pSearchParam As StatementSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First call only: the callback is still Nothing.
            If (Me.CommissionStatementListOperationCompleted Is Nothing) Then
                ' Caches the commission statement handler.
                Me.CommissionStatementListOperationCompleted = AddressOf Me.OnCommissionStatementListOperationCompleted
            End If
            ' Starts the request and returns at once. The result arrives through the cached
            ' callback.
            Me.InvokeAsync("CommissionStatementList", New Object() {pSearchParam, pAuthentication}, Me.CommissionStatementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CommissionStatementListAsync.
        ''' </summary>
        Private Sub OnCommissionStatementListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nobody is listening.
            If (Not (Me.CommissionStatementListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CommissionStatementListCompleted.
                RaiseEvent CommissionStatementListCompleted(Me, New CommissionStatementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same input and output types as CommissionStatementList, sent under a different SOAP
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AccountStatementList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountStatementList(ByVal pSearchParam As StatementSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfStatement
            ' Identical arguments to CommissionStatementList. Only the operation name, and with it
            ' the SOAP action, differs, so swapping the strings would silently return the other
            ' statement kind.
            Dim results() As Object = Me.Invoke("AccountStatementList", New Object() {pSearchParam, pAuthentication})
            ' Casts to the same BusinessObjectOutOfStatement as the commission list.
            Return CType(results(0),BusinessObjectOutOfStatement)
        End Function
        
        ''' <summary>
        ''' No-state overload for account statements.
        ''' </summary>
        Public Overloads Sub AccountStatementListAsync(ByVal pSearchParam As StatementSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.AccountStatementListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the account statement callback and event.
        ''' </summary>
        Public Overloads Sub AccountStatementListAsync(ByVal pSearchParam As StatementSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the account statement delegate.
            If (Me.AccountStatementListOperationCompleted Is Nothing) Then
                ' Caches the account statement handler.
                Me.AccountStatementListOperationCompleted = AddressOf Me.OnAccountStatementListOperationCompleted
            End If
            ' The name string routes this to AccountStatementList and not to the commission
            ' operation.
            Me.InvokeAsync("AccountStatementList", New Object() {pSearchParam, pAuthentication}, Me.AccountStatementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AccountStatementListAsync.
        ''' </summary>
        Private Sub OnAccountStatementListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nothing is subscribed.
            If (Not (Me.AccountStatementListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises AccountStatementListCompleted.
                RaiseEvent AccountStatementListCompleted(Me, New AccountStatementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a Statement as the key. The detail rows come back in a separate result type from
        ''' the statement list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommissionStatementDetailList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementDetailList(ByVal pStatement As Statement, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCommissionStatementDetail
            ' Sends the Statement itself, with its fields serialized as the request element, ahead
            ' of the authentication.
            Dim results() As Object = Me.Invoke("CommissionStatementDetailList", New Object() {pStatement, pAuthentication})
            ' Casts element 0 to the commission detail wrapper.
            Return CType(results(0),BusinessObjectOutOfCommissionStatementDetail)
        End Function
        
        ''' <summary>
        ''' No-state overload for commission statement details.
        ''' </summary>
        Public Overloads Sub CommissionStatementDetailListAsync(ByVal pStatement As Statement, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CommissionStatementDetailListAsync(pStatement, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the detail-list callback and event.
        ''' </summary>
        Public Overloads Sub CommissionStatementDetailListAsync(ByVal pStatement As Statement, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the detail-list delegate.
            If (Me.CommissionStatementDetailListOperationCompleted Is Nothing) Then
                ' Caches the detail-list handler.
                Me.CommissionStatementDetailListOperationCompleted = AddressOf Me.OnCommissionStatementDetailListOperationCompleted
            End If
            ' Returns at once. The detail rows arrive later through the Completed event.
            Me.InvokeAsync("CommissionStatementDetailList", New Object() {pStatement, pAuthentication}, Me.CommissionStatementDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CommissionStatementDetailListAsync.
        ''' </summary>
        Private Sub OnCommissionStatementDetailListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CommissionStatementDetailListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CommissionStatementDetailListCompleted.
                RaiseEvent CommissionStatementDetailListCompleted(Me, New CommissionStatementDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string identifies SelfBillList to the server and must match the service
        ''' contract. Request and response elements share the namespace used by every operation
        ''' here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SelfBillList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillList(ByVal pSearchParam As SelfBillSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSelfBill
            ' Sends the self-bill search parameters, then the authentication.
            Dim results() As Object = Me.Invoke("SelfBillList", New Object() {pSearchParam, pAuthentication})
            ' Casts element 0 to BusinessObjectOutOfSelfBill.
            Return CType(results(0),BusinessObjectOutOfSelfBill)
        End Function
        
        ''' <summary>
        ''' No-state overload for the self-bill list.
        ''' </summary>
        Public Overloads Sub SelfBillListAsync(ByVal pSearchParam As SelfBillSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.SelfBillListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the self-bill list callback and event.
        ''' </summary>
        Public Overloads Sub SelfBillListAsync(ByVal pSearchParam As SelfBillSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the self-bill list delegate.
            If (Me.SelfBillListOperationCompleted Is Nothing) Then
                ' Caches the self-bill list handler.
                Me.SelfBillListOperationCompleted = AddressOf Me.OnSelfBillListOperationCompleted
            End If
            ' Starts the request and returns before the response arrives.
            Me.InvokeAsync("SelfBillList", New Object() {pSearchParam, pAuthentication}, Me.SelfBillListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SelfBillListAsync.
        ''' </summary>
        Private Sub OnSelfBillListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.SelfBillListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SelfBillListCompleted.
                RaiseEvent SelfBillListCompleted(Me, New SelfBillListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SelfBillSelect and SelfBillDetailList both take a SelfBill. Select returns a summary,
        ''' and DetailList returns the detail rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SelfBillSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillSelect(ByVal pSelfBill As SelfBill, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSelfBillSummary
            ' Sends the SelfBill as the key for the summary lookup.
            Dim results() As Object = Me.Invoke("SelfBillSelect", New Object() {pSelfBill, pAuthentication})
            ' Casts element 0 to the summary wrapper, not the detail wrapper.
            Return CType(results(0),BusinessObjectOutOfSelfBillSummary)
        End Function
        
        ''' <summary>
        ''' No-state overload for the self-bill summary.
        ''' </summary>
        Public Overloads Sub SelfBillSelectAsync(ByVal pSelfBill As SelfBill, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.SelfBillSelectAsync(pSelfBill, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the summary callback and event.
        ''' </summary>
        Public Overloads Sub SelfBillSelectAsync(ByVal pSelfBill As SelfBill, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the summary delegate.
            If (Me.SelfBillSelectOperationCompleted Is Nothing) Then
                ' Caches the summary handler.
                Me.SelfBillSelectOperationCompleted = AddressOf Me.OnSelfBillSelectOperationCompleted
            End If
            ' The "SelfBillSelect" name keeps this distinct from SelfBillDetailList, which sends
            ' an identical argument array.
            Me.InvokeAsync("SelfBillSelect", New Object() {pSelfBill, pAuthentication}, Me.SelfBillSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SelfBillSelectAsync.
        ''' </summary>
        Private Sub OnSelfBillSelectOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.SelfBillSelectCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SelfBillSelectCompleted.
                RaiseEvent SelfBillSelectCompleted(Me, New SelfBillSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the detail rows. Its arguments match SelfBillSelect, so this
        ''' string is the only thing that selects detail over summary.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SelfBillDetailList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillDetailList(ByVal pSelfBill As SelfBill, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSelfBillDetail
            ' Same SelfBill and authentication as SelfBillSelect, in the same order.
            Dim results() As Object = Me.Invoke("SelfBillDetailList", New Object() {pSelfBill, pAuthentication})
            ' Casts element 0 to the detail wrapper.
            Return CType(results(0),BusinessObjectOutOfSelfBillDetail)
        End Function
        
        ''' <summary>
        ''' No-state overload for self-bill details.
        ''' </summary>
        Public Overloads Sub SelfBillDetailListAsync(ByVal pSelfBill As SelfBill, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.SelfBillDetailListAsync(pSelfBill, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the self-bill detail callback and event.
        ''' </summary>
        Public Overloads Sub SelfBillDetailListAsync(ByVal pSelfBill As SelfBill, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the detail delegate.
            If (Me.SelfBillDetailListOperationCompleted Is Nothing) Then
                ' Caches the detail handler.
                Me.SelfBillDetailListOperationCompleted = AddressOf Me.OnSelfBillDetailListOperationCompleted
            End If
            ' Starts the detail request and returns at once.
            Me.InvokeAsync("SelfBillDetailList", New Object() {pSelfBill, pAuthentication}, Me.SelfBillDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SelfBillDetailListAsync.
        ''' </summary>
        Private Sub OnSelfBillDetailListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.SelfBillDetailListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SelfBillDetailListCompleted.
                RaiseEvent SelfBillDetailListCompleted(Me, New SelfBillDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the credit details lookup. It follows the same document/literal
        ''' wrapped layout as every other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerCreditDetailsSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCreditDetailsSelect(ByVal pSearchParams As CustomerCreditDetailsSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomerCreditDetails
            ' Sends the credit-details search parameters, then the authentication.
            Dim results() As Object = Me.Invoke("CustomerCreditDetailsSelect", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to BusinessObjectOutOfCustomerCreditDetails.
            Return CType(results(0),BusinessObjectOutOfCustomerCreditDetails)
        End Function
        
        ''' <summary>
        ''' No-state overload for credit details.
        ''' </summary>
        Public Overloads Sub CustomerCreditDetailsSelectAsync(ByVal pSearchParams As CustomerCreditDetailsSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerCreditDetailsSelectAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the credit-details callback and event.
        ''' </summary>
        Public Overloads Sub CustomerCreditDetailsSelectAsync(ByVal pSearchParams As CustomerCreditDetailsSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the credit-details delegate.
            If (Me.CustomerCreditDetailsSelectOperationCompleted Is Nothing) Then
                ' Caches the credit-details handler.
                Me.CustomerCreditDetailsSelectOperationCompleted = AddressOf Me.OnCustomerCreditDetailsSelectOperationCompleted
            End If
            ' Returns at once. The result comes through CustomerCreditDetailsSelectCompleted.
            Me.InvokeAsync("CustomerCreditDetailsSelect", New Object() {pSearchParams, pAuthentication}, Me.CustomerCreditDetailsSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerCreditDetailsSelectAsync.
        ''' </summary>
        Private Sub OnCustomerCreditDetailsSelectOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerCreditDetailsSelectCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerCreditDetailsSelectCompleted.
                RaiseEvent CustomerCreditDetailsSelectCompleted(Me, New CustomerCreditDetailsSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation with no search input. The request array therefore holds just the
        ''' authentication.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContactCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCategoryList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfContactCategory
            ' With a single argument, the array has one element. Adding a parameter later means
            ' extending this array and the async array in the same order.
            Dim results() As Object = Me.Invoke("ContactCategoryList", New Object() {pAuthentication})
            ' Element 0 is the contact category wrapper, the same type ContactCategorySaveList
            ' returns.
            Return CType(results(0),BusinessObjectOutOfContactCategory)
        End Function
        
        ''' <summary>
        ''' No-state overload. Here the only other argument is the authentication.
        ''' </summary>
        Public Overloads Sub ContactCategoryListAsync(ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.ContactCategoryListAsync(pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with a one-element argument array.
        ''' </summary>
        Public Overloads Sub ContactCategoryListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the category list delegate.
            If (Me.ContactCategoryListOperationCompleted Is Nothing) Then
                ' Caches the category list handler.
                Me.ContactCategoryListOperationCompleted = AddressOf Me.OnContactCategoryListOperationCompleted
            End If
            ' The one-element array must match the blocking call's array.
            Me.InvokeAsync("ContactCategoryList", New Object() {pAuthentication}, Me.ContactCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ContactCategoryListAsync.
        ''' </summary>
        Private Sub OnContactCategoryListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.ContactCategoryListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ContactCategoryListCompleted.
                RaiseEvent ContactCategoryListCompleted(Me, New ContactCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the whole array in one request and returns the same result type as
        ''' ContactCategoryList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContactCategorySaveList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCategorySaveList(ByVal pContactCategoryList() As ContactCategory, ByVal pAuthentication As Authentication) As BusinessObjectOutOfContactCategory
            ' The whole ContactCategory array is a single element of the argument array, so it is
            ' serialized as one parameter and not spread across several.
            Dim results() As Object = Me.Invoke("ContactCategorySaveList", New Object() {pContactCategoryList, pAuthentication})
            ' Casts element 0 to the same wrapper ContactCategoryList returns.
            Return CType(results(0),BusinessObjectOutOfContactCategory)
        End Function
        
        ''' <summary>
        ''' No-state overload for the category save.
        ''' </summary>
        Public Overloads Sub ContactCategorySaveListAsync(ByVal pContactCategoryList() As ContactCategory, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.ContactCategorySaveListAsync(pContactCategoryList, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the category save callback and event.
        ''' </summary>
        Public Overloads Sub ContactCategorySaveListAsync(ByVal pContactCategoryList() As ContactCategory, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the save delegate.
            If (Me.ContactCategorySaveListOperationCompleted Is Nothing) Then
                ' Caches the save handler.
                Me.ContactCategorySaveListOperationCompleted = AddressOf Me.OnContactCategorySaveListOperationCompleted
            End If
            ' The array is again passed as one element, ahead of the authentication.
            Me.InvokeAsync("ContactCategorySaveList", New Object() {pContactCategoryList, pAuthentication}, Me.ContactCategorySaveListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ContactCategorySaveListAsync.
        ''' </summary>
        Private Sub OnContactCategorySaveListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers, including any error from the save.
            If (Not (Me.ContactCategorySaveListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ContactCategorySaveListCompleted.
                RaiseEvent ContactCategorySaveListCompleted(Me, New ContactCategorySaveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the sales history lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerSalesHistorySelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSalesHistorySelect(ByVal pSearchParams As CustomerSaleHistoryParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomerSalesHistory
            ' Sends the sale history parameters, then the authentication.
            Dim results() As Object = Me.Invoke("CustomerSalesHistorySelect", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the sales history wrapper.
            Return CType(results(0),BusinessObjectOutOfCustomerSalesHistory)
        End Function
        
        ''' <summary>
        ''' No-state overload for sales history.
        ''' </summary>
        Public Overloads Sub CustomerSalesHistorySelectAsync(ByVal pSearchParams As CustomerSaleHistoryParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerSalesHistorySelectAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the sales history callback and event.
        ''' </summary>
        Public Overloads Sub CustomerSalesHistorySelectAsync(ByVal pSearchParams As CustomerSaleHistoryParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the sales history delegate.
            If (Me.CustomerSalesHistorySelectOperationCompleted Is Nothing) Then
                ' Caches the sales history handler.
                Me.CustomerSalesHistorySelectOperationCompleted = AddressOf Me.OnCustomerSalesHistorySelectOperationCompleted
            End If
            ' Starts the request and returns at once.
            Me.InvokeAsync("CustomerSalesHistorySelect", New Object() {pSearchParams, pAuthentication}, Me.CustomerSalesHistorySelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerSalesHistorySelectAsync.
        ''' </summary>
        Private Sub OnCustomerSalesHistorySelectOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerSalesHistorySelectCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerSalesHistorySelectCompleted.
                RaiseEvent CustomerSalesHistorySelectCompleted(Me, New CustomerSalesHistorySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the history summary. It takes the same parameter type as the five
        ''' detail searches that follow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerHistorySelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerHistorySelect(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomerHistorySummary
            ' Sends the history search parameters, then the authentication.
            Dim results() As Object = Me.Invoke("CustomerHistorySelect", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the history summary wrapper.
            Return CType(results(0),BusinessObjectOutOfCustomerHistorySummary)
        End Function
        
        ''' <summary>
        ''' No-state overload for the history summary.
        ''' </summary>
        Public Overloads Sub CustomerHistorySelectAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerHistorySelectAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the history summary callback and event.
        ''' </summary>
        Public Overloads Sub CustomerHistorySelectAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the summary delegate.
            If (Me.CustomerHistorySelectOperationCompleted Is Nothing) Then
                ' Caches the summary handler.
                Me.CustomerHistorySelectOperationCompleted = AddressOf Me.OnCustomerHistorySelectOperationCompleted
            End If
            ' Starts the summary request and returns at once.
            Me.InvokeAsync("CustomerHistorySelect", New Object() {pSearchParams, pAuthentication}, Me.CustomerHistorySelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerHistorySelectAsync.
        ''' </summary>
        Private Sub OnCustomerHistorySelectOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerHistorySelectCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerHistorySelectCompleted.
                RaiseEvent CustomerHistorySelectCompleted(Me, New CustomerHistorySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Every history detail search below takes the same CustomerHistorySearchParams. Each
        ''' returns a different result type depending on which detail it asks for.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerHistorySaleDetailSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerHistorySaleDetailSearch(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSaleOrderDetail
            ' The same parameters as the summary, sent under the sale detail action.
            Dim results() As Object = Me.Invoke("CustomerHistorySaleDetailSearch", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the sale order detail wrapper.
            Return CType(results(0),BusinessObjectOutOfSaleOrderDetail)
        End Function
        
        ''' <summary>
        ''' No-state overload for sale details.
        ''' </summary>
        Public Overloads Sub CustomerHistorySaleDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerHistorySaleDetailSearchAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the sale detail callback and event.
        ''' </summary>
        Public Overloads Sub CustomerHistorySaleDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the sale detail delegate.
            If (Me.CustomerHistorySaleDetailSearchOperationCompleted Is Nothing) Then
                ' Caches the sale detail handler.
                Me.CustomerHistorySaleDetailSearchOperationCompleted = AddressOf Me.OnCustomerHistorySaleDetailSearchOperationCompleted
            End If
            ' The operation name is what picks the sale detail result over the other history
            ' searches.
            Me.InvokeAsync("CustomerHistorySaleDetailSearch", New Object() {pSearchParams, pAuthentication}, Me.CustomerHistorySaleDetailSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerHistorySaleDetailSearchAsync.
        ''' </summary>
        Private Sub OnCustomerHistorySaleDetailSearchOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerHistorySaleDetailSearchCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerHistorySaleDetailSearchCompleted.
                RaiseEvent CustomerHistorySaleDetailSearchCompleted(Me, New CustomerHistorySaleDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the connection detail search.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerHistoryConnectionDetailSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerHistoryConnectionDetailSearch(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfConnection
            ' The same history parameters, sent under the connection action.
            Dim results() As Object = Me.Invoke("CustomerHistoryConnectionDetailSearch", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the connection wrapper.
            Return CType(results(0),BusinessObjectOutOfConnection)
        End Function
        
        ''' <summary>
        ''' No-state overload for connection details.
        ''' </summary>
        Public Overloads Sub CustomerHistoryConnectionDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerHistoryConnectionDetailSearchAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the connection callback and event.
        ''' </summary>
        Public Overloads Sub CustomerHistoryConnectionDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the connection delegate.
            If (Me.CustomerHistoryConnectionDetailSearchOperationCompleted Is Nothing) Then
                ' Caches the connection handler.
                Me.CustomerHistoryConnectionDetailSearchOperationCompleted = AddressOf Me.OnCustomerHistoryConnectionDetailSearchOperationCompleted
            End If
            ' Starts the connection search and returns at once.
            Me.InvokeAsync("CustomerHistoryConnectionDetailSearch", New Object() {pSearchParams, pAuthentication}, Me.CustomerHistoryConnectionDetailSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerHistoryConnectionDetailSearchAsync.
        ''' </summary>
        Private Sub OnCustomerHistoryConnectionDetailSearchOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerHistoryConnectionDetailSearchCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerHistoryConnectionDetailSearchCompleted.
                RaiseEvent CustomerHistoryConnectionDetailSearchCompleted(Me, New CustomerHistoryConnectionDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the campaign detail search.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerHistoryCampaignDetailSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerHistoryCampaignDetailSearch(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCampaign
            ' The same history parameters, sent under the campaign action.
            Dim results() As Object = Me.Invoke("CustomerHistoryCampaignDetailSearch", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the campaign wrapper.
            Return CType(results(0),BusinessObjectOutOfCampaign)
        End Function
        
        ''' <summary>
        ''' No-state overload for campaign details.
        ''' </summary>
        Public Overloads Sub CustomerHistoryCampaignDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerHistoryCampaignDetailSearchAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the campaign callback and event.
        ''' </summary>
        Public Overloads Sub CustomerHistoryCampaignDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the campaign delegate.
            If (Me.CustomerHistoryCampaignDetailSearchOperationCompleted Is Nothing) Then
                ' Caches the campaign handler.
                Me.CustomerHistoryCampaignDetailSearchOperationCompleted = AddressOf Me.OnCustomerHistoryCampaignDetailSearchOperationCompleted
            End If
            ' Starts the campaign search and returns at once.
            Me.InvokeAsync("CustomerHistoryCampaignDetailSearch", New Object() {pSearchParams, pAuthentication}, Me.CustomerHistoryCampaignDetailSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerHistoryCampaignDetailSearchAsync.
        ''' </summary>
        Private Sub OnCustomerHistoryCampaignDetailSearchOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerHistoryCampaignDetailSearchCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerHistoryCampaignDetailSearchCompleted.
                RaiseEvent CustomerHistoryCampaignDetailSearchCompleted(Me, New CustomerHistoryCampaignDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the account detail search, whose result is invoice data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerHistoryAccountDetailSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerHistoryAccountDetailSearch(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfInvoice
            ' The same history parameters, sent under the account action.
            Dim results() As Object = Me.Invoke("CustomerHistoryAccountDetailSearch", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the invoice wrapper.
            Return CType(results(0),BusinessObjectOutOfInvoice)
        End Function
        
        ''' <summary>
        ''' No-state overload for account details.
        ''' </summary>
        Public Overloads Sub CustomerHistoryAccountDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerHistoryAccountDetailSearchAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the account detail callback and event.
        ''' </summary>
        Public Overloads Sub CustomerHistoryAccountDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the account detail delegate.
            If (Me.CustomerHistoryAccountDetailSearchOperationCompleted Is Nothing) Then
                ' Caches the account detail handler.
                Me.CustomerHistoryAccountDetailSearchOperationCompleted = AddressOf Me.OnCustomerHistoryAccountDetailSearchOperationCompleted
            End If
            ' Starts the account search and returns at once.
            Me.InvokeAsync("CustomerHistoryAccountDetailSearch", New Object() {pSearchParams, pAuthentication}, Me.CustomerHistoryAccountDetailSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerHistoryAccountDetailSearchAsync.
        ''' </summary>
        Private Sub OnCustomerHistoryAccountDetailSearchOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerHistoryAccountDetailSearchCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerHistoryAccountDetailSearchCompleted.
                RaiseEvent CustomerHistoryAccountDetailSearchCompleted(Me, New CustomerHistoryAccountDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The payload type is a byte array. Callers must know its format, because this client
        ''' passes the bytes through without reading them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerHistoryAllDetailSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerHistoryAllDetailSearch(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfArrayOfByte
            ' The same history parameters, sent under the all-detail action.
            Dim results() As Object = Me.Invoke("CustomerHistoryAllDetailSearch", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the byte-array wrapper. The bytes inside are handed over as
            ' received.
            Return CType(results(0),BusinessObjectOutOfArrayOfByte)
        End Function
        
        ''' <summary>
        ''' No-state overload for the all-detail search.
        ''' </summary>
        Public Overloads Sub CustomerHistoryAllDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerHistoryAllDetailSearchAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the all-detail callback and event.
        ''' </summary>
        Public Overloads Sub CustomerHistoryAllDetailSearchAsync(ByVal pSearchParams As CustomerHistorySearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the all-detail delegate.
            If (Me.CustomerHistoryAllDetailSearchOperationCompleted Is Nothing) Then
                ' Caches the all-detail handler.
                Me.CustomerHistoryAllDetailSearchOperationCompleted = AddressOf Me.OnCustomerHistoryAllDetailSearchOperationCompleted
            End If
            ' Starts the all-detail search and returns at once.
            Me.InvokeAsync("CustomerHistoryAllDetailSearch", New Object() {pSearchParams, pAuthentication}, Me.CustomerHistoryAllDetailSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerHistoryAllDetailSearchAsync.
        ''' </summary>
        Private Sub OnCustomerHistoryAllDetailSearchOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerHistoryAllDetailSearchCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerHistoryAllDetailSearchCompleted.
                RaiseEvent CustomerHistoryAllDetailSearchCompleted(Me, New CustomerHistoryAllDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string for the customer address list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerAddressList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAddressList(ByVal pSearchParams As CustomerAddressSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfAddress
            ' Sends the address search parameter, then the authentication.
            Dim results() As Object = Me.Invoke("CustomerAddressList", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the address wrapper.
            Return CType(results(0),BusinessObjectOutOfAddress)
        End Function
        
        ''' <summary>
        ''' No-state overload for addresses.
        ''' </summary>
        Public Overloads Sub CustomerAddressListAsync(ByVal pSearchParams As CustomerAddressSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerAddressListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the address callback and event.
        ''' </summary>
        Public Overloads Sub CustomerAddressListAsync(ByVal pSearchParams As CustomerAddressSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the address delegate.
            If (Me.CustomerAddressListOperationCompleted Is Nothing) Then
                ' Caches the address handler.
                Me.CustomerAddressListOperationCompleted = AddressOf Me.OnCustomerAddressListOperationCompleted
            End If
            ' Starts the address request and returns at once.
            Me.InvokeAsync("CustomerAddressList", New Object() {pSearchParams, pAuthentication}, Me.CustomerAddressListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerAddressListAsync.
        ''' </summary>
        Private Sub OnCustomerAddressListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerAddressListCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerAddressListCompleted.
                RaiseEvent CustomerAddressListCompleted(Me, New CustomerAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes MerchandiseCustomerSearchParam but returns the ordinary
        ''' BusinessObjectOutOfCustomer wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerListForMerchandising", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerListForMerchandising(ByVal pSearchParams As MerchandiseCustomerSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomer
            ' Sends the merchandising search parameter, then the authentication.
            Dim results() As Object = Me.Invoke("CustomerListForMerchandising", New Object() {pSearchParams, pAuthentication})
            ' Casts element 0 to the ordinary customer wrapper.
            Return CType(results(0),BusinessObjectOutOfCustomer)
        End Function
        
        ''' <summary>
        ''' No-state overload for the merchandising list.
        ''' </summary>
        Public Overloads Sub CustomerListForMerchandisingAsync(ByVal pSearchParams As MerchandiseCustomerSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerListForMerchandisingAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the merchandising list callback and event.
        ''' </summary>
        Public Overloads Sub CustomerListForMerchandisingAsync(ByVal pSearchParams As MerchandiseCustomerSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the merchandising list delegate.
            If (Me.CustomerListForMerchandisingOperationCompleted Is Nothing) Then
                ' Caches the merchandising list handler.
                Me.CustomerListForMerchandisingOperationCompleted = AddressOf Me.OnCustomerListForMerchandisingOperationCompleted
            End If
            ' Starts the merchandising list request and returns at once.
            Me.InvokeAsync("CustomerListForMerchandising", New Object() {pSearchParams, pAuthentication}, Me.CustomerListForMerchandisingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerListForMerchandisingAsync.
        ''' </summary>
        Private Sub OnCustomerListForMerchandisingOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerListForMerchandisingCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerListForMerchandisingCompleted.
                RaiseEvent CustomerListForMerchandisingCompleted(Me, New CustomerListForMerchandisingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes MerchandiseCustomerSelectParam and returns the same BusinessObjectOutOfCustomer
        ''' wrapper as the list call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerSelectForMerchandising", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSelectForMerchandising(ByVal pSelectParams As MerchandiseCustomerSelectParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfCustomer
            ' Sends the merchandising select parameter, then the authentication.
            Dim results() As Object = Me.Invoke("CustomerSelectForMerchandising", New Object() {pSelectParams, pAuthentication})
            ' Casts element 0 to the customer wrapper.
            Return CType(results(0),BusinessObjectOutOfCustomer)
        End Function
        
        ''' <summary>
        ''' No-state overload for the merchandising select.
        ''' </summary>
        Public Overloads Sub CustomerSelectForMerchandisingAsync(ByVal pSelectParams As MerchandiseCustomerSelectParam, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing for userState.
            Me.CustomerSelectForMerchandisingAsync(pSelectParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern, with the merchandising select callback and event.
        ''' </summary>
        Public Overloads Sub CustomerSelectForMerchandisingAsync(ByVal pSelectParams As MerchandiseCustomerSelectParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' First-call check for the merchandising select delegate.
            If (Me.CustomerSelectForMerchandisingOperationCompleted Is Nothing) Then
                ' Caches the merchandising select handler.
                Me.CustomerSelectForMerchandisingOperationCompleted = AddressOf Me.OnCustomerSelectForMerchandisingOperationCompleted
            End If
            ' Starts the merchandising select request and returns at once.
            Me.InvokeAsync("CustomerSelectForMerchandising", New Object() {pSelectParams, pAuthentication}, Me.CustomerSelectForMerchandisingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomerSelectForMerchandisingAsync.
        ''' </summary>
        Private Sub OnCustomerSelectForMerchandisingOperationCompleted(ByVal arg As Object)
            ' Drops the outcome without subscribers.
            If (Not (Me.CustomerSelectForMerchandisingCompletedEvent) Is Nothing) Then
                ' Restores the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerSelectForMerchandisingCompleted.
                RaiseEvent CustomerSelectForMerchandisingCompleted(Me, New CustomerSelectForMerchandisingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base CancelAsync is Protected, and this Shadows makes it callable from outside. It
        ''' cancels the pending call started with the same userState, and that call's Completed
        ''' event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base method finds the pending call by its userState, so only calls started with
            ' a three-argument Async overload carry a key the caller chose and can pass here.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local test server for the automatic credentials
        ''' rule.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address counts as not local, so the constructor and the Url setter never
            ' try to parse it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning False here means an unset address never counts as local. Neither the
                ' constructor nor the Url setter turns credentials on or clears them because of
                ' it.
                Return false
            End If
            ' Throws UriFormatException for a relative or malformed address. That exception
            ' surfaces from the constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' For example, a localhost address on port 8080 ends here and counts as local.
                Return true
            End If
            ' Every other absolute address ends here, including localhost below port 1024 and any
            ' other host name.
            Return false
        End Function
    End Class
    
End Namespace
