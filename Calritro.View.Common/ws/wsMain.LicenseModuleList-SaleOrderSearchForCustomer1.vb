' Client-side SOAP proxy methods that send each operation to the web service and return the
' DataSet it replies with. Every operation comes three ways: a blocking call, a pair of ...Async
' overloads that start the same request without waiting, and a private handler that turns the
' framework's completion result into a typed event. The blocking path passes the operation name
' and an ordered object array to the inherited Invoke, then casts the first returned element to
' DataSet. The async path creates one SendOrPostCallback per operation on first use, keeps it in a
' private field for later calls, and gives it to InvokeAsync; when the reply arrives, the matching
' handler raises the operation's Completed event only if something is subscribed. The two
' SaleOrderSearchForCustomer overloads share a .NET name but are told apart on the wire by a
' separate message name and separate request and response element names.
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
        ''' Completion delegate for LicenseModuleList. It stays Nothing until the first
        ''' LicenseModuleListAsync call creates it, and every later call reuses it, so all replies
        ''' for this operation go to OnLicenseModuleListOperationCompleted.
        ''' </summary>
        Private LicenseModuleListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LicenseModuleSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanySupplierListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanySupplierAddressListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanyCustomerAddressListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same create-on-first-use rule as the other completion fields. Each operation has its own
        ''' field, so replies for CompanySupplierSave never reach another operation's handler.
        ''' </summary>
        Private CompanySupplierSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanyCustomerListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanyCustomerSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanySupplierTypesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanySupplierTypesSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the nine-argument SaleOrderSearchForCustomer request only; the
        ''' ten-argument overload uses the separate field below.
        ''' </summary>
        Private SaleOrderSearchForCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the request sent under the message name
        ''' SaleOrderSearchForCustomer1. Keeping it apart from the field above means each overload's
        ''' replies raise their own event.
        ''' </summary>
        Private SaleOrderSearchForCustomer1OperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LicenseModuleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicenseModuleList(ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke serializes the array against this method's SOAP mapping by position, so the
            ' elements must follow the parameter order, here {LicensedModulesOnly, strDealerCode}.
            ' It blocks until the response arrives and throws on a SOAP fault or transport
            ' failure, so no DataSet is returned in those cases.
            Dim results() As Object = Me.Invoke("LicenseModuleList", New Object() {LicensedModulesOnly, strDealerCode})
            ' Element 0 of the returned array holds the method's return value. CType raises
            ' InvalidCastException if it is some other type, and an absent result comes back as
            ' Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LicenseModuleListAsync(ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String)
            ' Forwards with userState Nothing, so the completion event args carry no caller token;
            ' a caller with several LicenseModuleList requests in flight cannot tell the replies
            ' apart through this overload.
            Me.LicenseModuleListAsync(LicensedModulesOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LicenseModuleListAsync(ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built only when the field is still Nothing, so repeated async calls
            ' do not allocate a new callback each time. There is no lock, but any thread that gets
            ' here assigns a delegate to the same handler.
            If (Me.LicenseModuleListOperationCompleted Is Nothing) Then
                Me.LicenseModuleListOperationCompleted = AddressOf Me.OnLicenseModuleListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the framework invokes the
            ' cached delegate with an InvokeCompletedEventArgs holding results, error,
            ' cancellation flag and userState, posted through the SynchronizationContext that was
            ' current at this call, such as a UI thread.
            Me.InvokeAsync("LicenseModuleList", New Object() {LicensedModulesOnly, strDealerCode}, Me.LicenseModuleListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a LicenseModuleList request started by InvokeAsync finishes, whether it
        ''' succeeded, failed or was cancelled, and republishes the outcome as the typed
        ''' LicenseModuleListCompleted event.
        ''' </summary>
        Private Sub OnLicenseModuleListOperationCompleted(ByVal arg As Object)
            ' LicenseModuleListCompletedEvent is the backing field Visual Basic generates for the
            ' LicenseModuleListCompleted event. When no handler is attached, the reply, including
            ' any error, is dropped without notice.
            If (Not (Me.LicenseModuleListCompletedEvent) Is Nothing) Then
                ' The argument arrives as Object because SendOrPostCallback is untyped;
                ' InvokeAsync supplies an InvokeCompletedEventArgs, which is why the cast is
                ' unconditional.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass unchanged, in that order, into the
                ' typed event args constructor. On failure, Error is set and Results may be
                ' Nothing.
                RaiseEvent LicenseModuleListCompleted(Me, New LicenseModuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LicenseModuleSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicenseModuleSave(ByVal DSChanges As System.Data.DataSet, ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' DSChanges goes first, then the flag and the dealer code. The whole DataSet is
            ' serialized into the request body, so its row count drives the message size, and the
            ' service sends back a separate DataSet as the result.
            Dim results() As Object = Me.Invoke("LicenseModuleSave", New Object() {DSChanges, LicensedModulesOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LicenseModuleSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String)
            ' Forwards with userState Nothing; the DataSet reference is passed along as is, and it
            ' is serialized only when InvokeAsync builds the request.
            Me.LicenseModuleSaveAsync(DSChanges, LicensedModulesOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LicenseModuleSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal LicensedModulesOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same create-once rule as the other operations; after the first
            ' LicenseModuleSaveAsync call this field keeps pointing at
            ' OnLicenseModuleSaveOperationCompleted.
            If (Me.LicenseModuleSaveOperationCompleted Is Nothing) Then
                Me.LicenseModuleSaveOperationCompleted = AddressOf Me.OnLicenseModuleSaveOperationCompleted
            End If
            ' The argument array has the same three elements in the same order as the blocking
            ' LicenseModuleSave, so both paths produce the same request.
            Me.InvokeAsync("LicenseModuleSave", New Object() {DSChanges, LicensedModulesOnly, strDealerCode}, Me.LicenseModuleSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnLicenseModuleSaveOperationCompleted(ByVal arg As Object)
            ' With no subscriber to LicenseModuleSaveCompleted, the outcome of an asynchronous
            ' save, including a failure, is not reported anywhere.
            If (Not (Me.LicenseModuleSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the framework's Results array unchanged; element 0 there
                ' is the DataSet the service returned.
                RaiseEvent LicenseModuleSaveCompleted(Me, New LicenseModuleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySupplierList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Single-argument request: the array is {strDealerCode}. A Nothing dealer code is
            ' still sent as the one element, and what the service does with it is up to the
            ' service.
            Dim results() As Object = Me.Invoke("CompanySupplierList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierListAsync(ByVal strDealerCode As String)
            ' Forwards with userState Nothing to the two-argument overload below.
            Me.CompanySupplierListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanySupplierListOperationCompleted Is Nothing) Then
                Me.CompanySupplierListOperationCompleted = AddressOf Me.OnCompanySupplierListOperationCompleted
            End If
            ' Uses the operation name "CompanySupplierList", which must match the blocking
            ' method's name so the framework finds the same SOAP mapping for both paths.
            Me.InvokeAsync("CompanySupplierList", New Object() {strDealerCode}, Me.CompanySupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanySupplierListOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is discarded; callers wanting the supplier DataSet
            ' asynchronously must attach to CompanySupplierListCompleted before calling
            ' CompanySupplierListAsync.
            If (Not (Me.CompanySupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanySupplierListCompleted(Me, New CompanySupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySupplierAddressList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as CompanySupplierList: one dealer-code argument in, element 0 cast to
            ' DataSet out.
            Dim results() As Object = Me.Invoke("CompanySupplierAddressList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierAddressListAsync(ByVal strDealerCode As String)
            Me.CompanySupplierAddressListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierAddressListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is checked before InvokeAsync, so the delegate exists by the time the
            ' framework may need it.
            If (Me.CompanySupplierAddressListOperationCompleted Is Nothing) Then
                Me.CompanySupplierAddressListOperationCompleted = AddressOf Me.OnCompanySupplierAddressListOperationCompleted
            End If
            Me.InvokeAsync("CompanySupplierAddressList", New Object() {strDealerCode}, Me.CompanySupplierAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanySupplierAddressListOperationCompleted(ByVal arg As Object)
            ' Checks the generated backing field of CompanySupplierAddressListCompleted; with no
            ' handler the reply is ignored.
            If (Not (Me.CompanySupplierAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanySupplierAddressListCompleted(Me, New CompanySupplierAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyCustomerAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyCustomerAddressList(ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, CompanyCustomerAddressList("A") sends the array {"A"} and returns
            ' whatever DataSet sits in results(0).
            Dim results() As Object = Me.Invoke("CompanyCustomerAddressList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyCustomerAddressListAsync(ByVal strDealerCode As String)
            Me.CompanyCustomerAddressListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyCustomerAddressListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate only on the first CompanyCustomerAddressListAsync call on this
            ' instance; later calls reuse it.
            If (Me.CompanyCustomerAddressListOperationCompleted Is Nothing) Then
                Me.CompanyCustomerAddressListOperationCompleted = AddressOf Me.OnCompanyCustomerAddressListOperationCompleted
            End If
            Me.InvokeAsync("CompanyCustomerAddressList", New Object() {strDealerCode}, Me.CompanyCustomerAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyCustomerAddressListOperationCompleted(ByVal arg As Object)
            ' Only subscribers of CompanyCustomerAddressListCompleted are notified; errors are not
            ' raised any other way.
            If (Not (Me.CompanyCustomerAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanyCustomerAddressListCompleted(Me, New CompanyCustomerAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySupplierSave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array is {DSChanges, strDealerCode}, matching the parameter order required by
            ' the SOAP mapping; swapping them would make serialization fail on the type mismatch.
            Dim results() As Object = Me.Invoke("CompanySupplierSave", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CompanySupplierSaveAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanySupplierSaveOperationCompleted Is Nothing) Then
                Me.CompanySupplierSaveOperationCompleted = AddressOf Me.OnCompanySupplierSaveOperationCompleted
            End If
            ' The blocking and async paths use the same operation name and argument order, so they
            ' send the same request.
            Me.InvokeAsync("CompanySupplierSave", New Object() {DSChanges, strDealerCode}, Me.CompanySupplierSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanySupplierSaveOperationCompleted(ByVal arg As Object)
            ' The typed CompanySupplierSaveCompleted event fires only when subscribed; otherwise
            ' the completion, including any error from the save, is dropped.
            If (Not (Me.CompanySupplierSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanySupplierSaveCompleted(Me, New CompanySupplierSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyCustomerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyCustomerList(ByVal strDealerCode As String) As System.Data.DataSet
            ' One-argument list request; its shape is the same as CompanySupplierList, but it goes
            ' to the CompanyCustomerList SOAP action.
            Dim results() As Object = Me.Invoke("CompanyCustomerList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyCustomerListAsync(ByVal strDealerCode As String)
            Me.CompanyCustomerListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyCustomerListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanyCustomerListOperationCompleted Is Nothing) Then
                ' Cached on first use; every later CompanyCustomerListAsync call reuses this
                ' delegate.
                Me.CompanyCustomerListOperationCompleted = AddressOf Me.OnCompanyCustomerListOperationCompleted
            End If
            Me.InvokeAsync("CompanyCustomerList", New Object() {strDealerCode}, Me.CompanyCustomerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyCustomerListOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are discarded, so async callers must attach a handler
            ' beforehand.
            If (Not (Me.CompanyCustomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanyCustomerListCompleted(Me, New CompanyCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyCustomerSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyCustomerSave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' DSChanges is serialized into the request, and the service's reply DataSet is
            ' returned as a new object. The caller's DSChanges is not updated by this method.
            Dim results() As Object = Me.Invoke("CompanyCustomerSave", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyCustomerSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CompanyCustomerSaveAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyCustomerSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanyCustomerSaveOperationCompleted Is Nothing) Then
                Me.CompanyCustomerSaveOperationCompleted = AddressOf Me.OnCompanyCustomerSaveOperationCompleted
            End If
            ' The async request has the same two arguments, in the same order, as the blocking
            ' CompanyCustomerSave.
            Me.InvokeAsync("CompanyCustomerSave", New Object() {DSChanges, strDealerCode}, Me.CompanyCustomerSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyCustomerSaveOperationCompleted(ByVal arg As Object)
            ' The outcome of an async CompanyCustomerSave is visible only through
            ' CompanyCustomerSaveCompleted.
            If (Not (Me.CompanyCustomerSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanyCustomerSaveCompleted(Me, New CompanyCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierTypesList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySupplierTypesList(ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, CompanySupplierTypesList("A") sends {"A"}, waits for the reply and
            ' returns results(0) cast to DataSet.
            Dim results() As Object = Me.Invoke("CompanySupplierTypesList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierTypesListAsync(ByVal strDealerCode As String)
            Me.CompanySupplierTypesListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierTypesListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy setup as the other operations, keyed to
            ' CompanySupplierTypesListOperationCompleted.
            If (Me.CompanySupplierTypesListOperationCompleted Is Nothing) Then
                Me.CompanySupplierTypesListOperationCompleted = AddressOf Me.OnCompanySupplierTypesListOperationCompleted
            End If
            Me.InvokeAsync("CompanySupplierTypesList", New Object() {strDealerCode}, Me.CompanySupplierTypesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanySupplierTypesListOperationCompleted(ByVal arg As Object)
            ' With no handler on CompanySupplierTypesListCompleted, the reply is thrown away.
            If (Not (Me.CompanySupplierTypesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanySupplierTypesListCompleted(Me, New CompanySupplierTypesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySupplierTypesSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySupplierTypesSave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two-element array {DSChanges, strDealerCode}; the returned DataSet comes from
            ' element 0.
            Dim results() As Object = Me.Invoke("CompanySupplierTypesSave", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierTypesSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CompanySupplierTypesSaveAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanySupplierTypesSaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanySupplierTypesSaveOperationCompleted Is Nothing) Then
                Me.CompanySupplierTypesSaveOperationCompleted = AddressOf Me.OnCompanySupplierTypesSaveOperationCompleted
            End If
            ' Matches the blocking CompanySupplierTypesSave in operation name and argument order.
            Me.InvokeAsync("CompanySupplierTypesSave", New Object() {DSChanges, strDealerCode}, Me.CompanySupplierTypesSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanySupplierTypesSaveOperationCompleted(ByVal arg As Object)
            ' Reports the async save only to subscribers of CompanySupplierTypesSaveCompleted.
            If (Not (Me.CompanySupplierTypesSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanySupplierTypesSaveCompleted(Me, New CompanySupplierTypesSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SaleOrderSearchForCustomer(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine arguments in declared order, from CustomerID to strDealerCode. The two Date
            ' values are serialized as XML date-times, and a Nothing ProductCode is still sent as
            ' an element of the array.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomer", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing; its replies raise
            ' SaleOrderSearchForCustomerCompleted, not the event of the ten-argument overload.
            Me.SaleOrderSearchForCustomerAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchForCustomerOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomerOperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerOperationCompleted
            End If
            ' Sent under the operation name "SaleOrderSearchForCustomer", which maps to the
            ' nine-argument overload because it has no separate message name.
            Me.InvokeAsync("SaleOrderSearchForCustomer", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, strDealerCode}, Me.SaleOrderSearchForCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForCustomerOperationCompleted(ByVal arg As Object)
            ' Only SaleOrderSearchForCustomerCompleted subscribers see results from the
            ' nine-argument search.
            If (Not (Me.SaleOrderSearchForCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchForCustomerCompleted(Me, New SaleOrderSearchForCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForCustomer1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerRetail", RequestElementName:="SaleOrderSearchForCustomerRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForCustomerRetailResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SaleOrderSearchForCustomer(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerRetailResult")> System.Data.DataSet
            ' The name "SaleOrderSearchForCustomer1" must equal the MessageName on this overload;
            ' that is how the framework tells it apart from the nine-argument version. It then
            ' sends to the SaleOrderSearchForCustomerRetail action and reads the reply from
            ' SaleOrderSearchForCustomerRetailResult. The array is the nine-argument list with
            ' bAllTypes inserted before strDealerCode, giving ten elements.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomer1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomer1Async(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String)
            ' Uses its own Async name, so its completion goes to
            ' SaleOrderSearchForCustomer1Completed and cannot be mixed up with replies from the
            ' nine-argument search.
            Me.SaleOrderSearchForCustomer1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomer1Async(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchForCustomer1OperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomer1OperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomer1OperationCompleted
            End If
            ' The name and the ten-element array match the blocking overload exactly; reusing
            ' "SaleOrderSearchForCustomer" here would pick the nine-argument mapping, which does
            ' not fit ten arguments.
            Me.InvokeAsync("SaleOrderSearchForCustomer1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, strDealerCode}, Me.SaleOrderSearchForCustomer1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForCustomer1OperationCompleted(ByVal arg As Object)
            ' Checks the backing field of SaleOrderSearchForCustomer1Completed; a handler on
            ' SaleOrderSearchForCustomerCompleted does not receive these replies.
            If (Not (Me.SaleOrderSearchForCustomer1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the four completion fields into
                ' SaleOrderSearchForCustomer1CompletedEventArgs in the same order the other
                ' handlers use.
                RaiseEvent SaleOrderSearchForCustomer1Completed(Me, New SaleOrderSearchForCustomer1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
