' Client-side calls to SOAP operations on a remote web service. Each call sends a dealer code with
' its other arguments and gets back a DataSet, except one that returns a Boolean. Every operation
' has three parts. A synchronous function blocks on Invoke and casts the first result. Two async
' overloads start InvokeAsync with a completion callback that is created lazily and cached in a
' field. A private handler repackages the framework's InvokeCompletedEventArgs and raises the
' operation's own Completed event. The operation-name strings, the attribute URIs and the order of
' values in each argument array must stay in step with the parameter lists and with the service
' contract.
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
        ''' Completion callback for the EmployeeCategoryList asynchronous call. Its parameter is
        ''' typed Object because it is passed to InvokeAsync as a SendOrPostCallback, whose
        ''' signature takes a single Object.
        ''' </summary>
        Private Sub OnEmployeeCategoryListOperationCompleted(ByVal arg As Object)
            ' EmployeeCategoryListCompletedEvent is the hidden delegate field Visual Basic
            ' generates for the event. It is Nothing while no handler is subscribed. In that case
            ' the reply is dropped and no event-args object is built, so subscribe before starting
            ' the call.
            If (Not (Me.EmployeeCategoryListCompletedEvent) Is Nothing) Then
                ' The framework hands this callback an InvokeCompletedEventArgs carrying the raw
                ' result array, any exception, the cancelled flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array the synchronous Invoke returns, not a single
                ' DataSet. Error and Cancelled are passed on unchanged, so a SOAP fault or network
                ' failure on the background call reaches subscribers here rather than being thrown
                ' to the caller.
                RaiseEvent EmployeeCategoryListCompleted(Me, New EmployeeCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute gives the SOAPAction header value and the request and response namespaces.
        ''' Literal use with Wrapped style puts one element named after the operation in the body,
        ''' with each parameter as a child element named after that parameter. Renaming a parameter
        ''' therefore changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. The string must match this method's name,
            ' because the base class finds the method's attribute and parameter list by that name.
            ' The array values are then matched to those parameters by position. A SOAP fault is
            ' thrown from here as a SoapException.
            Dim results() As Object = Me.Invoke("EmployeeCategorySave", New Object() {dsChanges, strDealerCode})
            ' The return value is the first entry of results. If the response carries no DataSet,
            ' the cast yields Nothing, so callers must allow for a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Several overlapping saves started through this overload
        ''' cannot be told apart in the event handler, because each completes with the same Nothing
        ''' state.
        ''' </summary>
        Public Overloads Sub EmployeeCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.EmployeeCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later calls
            ' reuse it instead of allocating a new delegate each time.
            If (Me.EmployeeCategorySaveOperationCompleted Is Nothing) Then
                Me.EmployeeCategorySaveOperationCompleted = AddressOf Me.OnEmployeeCategorySaveOperationCompleted
            End If
            ' Returns at once while the request runs in the background. The callback is then
            ' posted through the synchronization context that was current at this call, such as
            ' the UI thread in a Windows Forms app, and carries userState back unchanged.
            Me.InvokeAsync("EmployeeCategorySave", New Object() {dsChanges, strDealerCode}, Me.EmployeeCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's completion for EmployeeCategorySave into an
        ''' EmployeeCategorySaveCompleted event. Nothing keeps the result for later, so a handler
        ''' attached after the reply arrives never sees it.
        ''' </summary>
        Private Sub OnEmployeeCategorySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeCategorySaveCompleted(Me, New EmployeeCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SupplierCategoryList sends only the dealer code, so the wrapped request element has a
        ''' single child, strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCategoryList(ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, SupplierCategoryList("D01") builds the array {"D01"}, and the DataSet
            ' in the reply is read from results(0).
            Dim results() As Object = Me.Invoke("SupplierCategoryList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking and without a userState. The reply arrives only
        ''' through SupplierCategoryListCompleted.
        ''' </summary>
        Public Overloads Sub SupplierCategoryListAsync(ByVal strDealerCode As String)
            Me.SupplierCategoryListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here is handed back untouched in the completed event's arguments, so
        ''' a caller can match a reply to the request that produced it.
        ''' </summary>
        Public Overloads Sub SupplierCategoryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierCategoryListOperationCompleted Is Nothing) Then
                Me.SupplierCategoryListOperationCompleted = AddressOf Me.OnSupplierCategoryListOperationCompleted
            End If
            ' The argument array must list the same values, in the same order, as the synchronous
            ' SupplierCategoryList. Both paths serialize against that method's parameter list.
            Me.InvokeAsync("SupplierCategoryList", New Object() {strDealerCode}, Me.SupplierCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SupplierCategoryListCompleted only when at least one handler is attached at the
        ''' moment the reply is delivered.
        ''' </summary>
        Private Sub OnSupplierCategoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierCategoryListCompleted(Me, New SupplierCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as EmployeeCategorySave: a DataSet of changes plus the dealer code in, a
        ''' DataSet out. The whole DataSet, schema included, is serialized into the request body, so
        ''' its size drives the size of the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges goes first and strDealerCode second. Reversing them would not compile,
            ' because the array is Object typed, but it would fail when the request is serialized.
            Dim results() As Object = Me.Invoke("SupplierCategorySave", New Object() {dsChanges, strDealerCode})
            ' The DataSet returned by the service is a new object built from the response XML. It
            ' is not the dsChanges instance that was sent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SupplierCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the supplier save in the background. The caller's dsChanges must not be changed
        ''' until the request has been serialized, as the same object is passed along.
        ''' </summary>
        Public Overloads Sub SupplierCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierCategorySaveOperationCompleted Is Nothing) Then
                Me.SupplierCategorySaveOperationCompleted = AddressOf Me.OnSupplierCategorySaveOperationCompleted
            End If
            ' Reuses the cached SupplierCategorySaveOperationCompleted delegate. Only the first
            ' call through this overload creates it.
            Me.InvokeAsync("SupplierCategorySave", New Object() {dsChanges, strDealerCode}, Me.SupplierCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the SupplierCategorySave reply, or its error or cancellation, to
        ''' SupplierCategorySaveCompleted handlers.
        ''' </summary>
        Private Sub OnSupplierCategorySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierCategorySaveCompleted(Me, New SupplierCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a String Table, an Integer ContactID and the dealer code, in that order, and sends
        ''' each as a child element with the same name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCommunicationSelect(ByVal Table As String, ByVal ContactID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, ContactCommunicationSelect("T", 5, "D01") builds {"T", 5, "D01"}. The 5
            ' is boxed into the Object array and written as the text of the ContactID element.
            Dim results() As Object = Me.Invoke("ContactCommunicationSelect", New Object() {Table, ContactID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ContactCommunicationSelectAsync(ByVal Table As String, ByVal ContactID As Integer, ByVal strDealerCode As String)
            Me.ContactCommunicationSelectAsync(Table, ContactID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three arguments as the synchronous call, plus userState. The overload just above
        ''' passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub ContactCommunicationSelectAsync(ByVal Table As String, ByVal ContactID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactCommunicationSelectOperationCompleted Is Nothing) Then
                Me.ContactCommunicationSelectOperationCompleted = AddressOf Me.OnContactCommunicationSelectOperationCompleted
            End If
            ' The argument array mirrors the synchronous ContactCommunicationSelect exactly. The
            ' completion arrives through OnContactCommunicationSelectOperationCompleted.
            Me.InvokeAsync("ContactCommunicationSelect", New Object() {Table, ContactID, strDealerCode}, Me.ContactCommunicationSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the ContactCommunicationSelect completion as
        ''' ContactCommunicationSelectCompletedEventArgs and raises the event when it has
        ''' subscribers.
        ''' </summary>
        Private Sub OnContactCommunicationSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactCommunicationSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactCommunicationSelectCompleted(Me, New ContactCommunicationSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ContactSelect identifies the record by ContactID alone plus the dealer code. The reply
        ''' is a DataSet rather than a single row object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactSelect(ByVal ContactID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is ContactID, then strDealerCode, matching the parameter order used for
            ' the element names.
            Dim results() As Object = Me.Invoke("ContactSelect", New Object() {ContactID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ContactSelectAsync(ByVal ContactID As Integer, ByVal strDealerCode As String)
            Me.ContactSelectAsync(ContactID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking ContactSelect. An exception on the background request is not thrown here;
        ''' it appears in the Error of ContactSelectCompleted.
        ''' </summary>
        Public Overloads Sub ContactSelectAsync(ByVal ContactID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactSelectOperationCompleted Is Nothing) Then
                Me.ContactSelectOperationCompleted = AddressOf Me.OnContactSelectOperationCompleted
            End If
            Me.InvokeAsync("ContactSelect", New Object() {ContactID, strDealerCode}, Me.ContactSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ContactSelectCompleted with the reply, error, cancel flag and userState of the
        ''' finished call.
        ''' </summary>
        Private Sub OnContactSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactSelectCompleted(Me, New ContactSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Besides ContactWithMarketingFalgsUpdate, this is the only call with a Boolean input.
        ''' bPrimaryContact is written as the XML boolean text true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactList(ByVal OwnerID As Integer, ByVal ObjectTypeID As Integer, ByVal bPrimaryContact As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both OwnerID and ObjectTypeID are Integer. Swapping them in this array would still
            ' compile and run, but each value would go out under the other parameter's element
            ' name.
            Dim results() As Object = Me.Invoke("ContactList", New Object() {OwnerID, ObjectTypeID, bPrimaryContact, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes the four arguments on with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ContactListAsync(ByVal OwnerID As Integer, ByVal ObjectTypeID As Integer, ByVal bPrimaryContact As Boolean, ByVal strDealerCode As String)
            Me.ContactListAsync(OwnerID, ObjectTypeID, bPrimaryContact, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the ContactList callback on first use, then queues the request with the caller's
        ''' userState.
        ''' </summary>
        Public Overloads Sub ContactListAsync(ByVal OwnerID As Integer, ByVal ObjectTypeID As Integer, ByVal bPrimaryContact As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactListOperationCompleted Is Nothing) Then
                Me.ContactListOperationCompleted = AddressOf Me.OnContactListOperationCompleted
            End If
            ' The array order must match the one in the synchronous ContactList: OwnerID,
            ' ObjectTypeID, bPrimaryContact, strDealerCode.
            Me.InvokeAsync("ContactList", New Object() {OwnerID, ObjectTypeID, bPrimaryContact, strDealerCode}, Me.ContactListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the ContactList completion to ContactListCompleted subscribers, or drops it
        ''' when none are attached.
        ''' </summary>
        Private Sub OnContactListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactListCompleted(Me, New ContactListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ContactSelectAllWithoutPrimaryContact and ContactSelectAll send identical argument
        ''' lists. On this side only the operation name and SOAPAction differ, so any difference in
        ''' the rows returned is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactSelectAllWithoutPrimaryContact", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactSelectAllWithoutPrimaryContact(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iOwnerID, iObjectTypeID and strDealerCode, in that order, under the
            ' ContactSelectAllWithoutPrimaryContact action.
            Dim results() As Object = Me.Invoke("ContactSelectAllWithoutPrimaryContact", New Object() {iOwnerID, iObjectTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ContactSelectAllWithoutPrimaryContactAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String)
            Me.ContactSelectAllWithoutPrimaryContactAsync(iOwnerID, iObjectTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is specific to this operation, so completions from ContactSelectAll
        ''' cannot reach this handler.
        ''' </summary>
        Public Overloads Sub ContactSelectAllWithoutPrimaryContactAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactSelectAllWithoutPrimaryContactOperationCompleted Is Nothing) Then
                Me.ContactSelectAllWithoutPrimaryContactOperationCompleted = AddressOf Me.OnContactSelectAllWithoutPrimaryContactOperationCompleted
            End If
            ' Queues the request and returns immediately. The reply is handled by
            ' OnContactSelectAllWithoutPrimaryContactOperationCompleted.
            Me.InvokeAsync("ContactSelectAllWithoutPrimaryContact", New Object() {iOwnerID, iObjectTypeID, strDealerCode}, Me.ContactSelectAllWithoutPrimaryContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ContactSelectAllWithoutPrimaryContactCompleted with the finished call's data when
        ''' a handler is present.
        ''' </summary>
        Private Sub OnContactSelectAllWithoutPrimaryContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactSelectAllWithoutPrimaryContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactSelectAllWithoutPrimaryContactCompleted(Me, New ContactSelectAllWithoutPrimaryContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactSelectAll", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactSelectAll(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same values as ContactSelectAllWithoutPrimaryContact, but the string names a
            ' different operation, so the base class looks up this method's attribute instead.
            Dim results() As Object = Me.Invoke("ContactSelectAll", New Object() {iOwnerID, iObjectTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ContactSelectAllAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String)
            Me.ContactSelectAllAsync(iOwnerID, iObjectTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ContactSelectAll in the background. userState is opaque here and only handed back
        ''' in the event.
        ''' </summary>
        Public Overloads Sub ContactSelectAllAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactSelectAllOperationCompleted Is Nothing) Then
                Me.ContactSelectAllOperationCompleted = AddressOf Me.OnContactSelectAllOperationCompleted
            End If
            ' Passes the cached ContactSelectAllOperationCompleted delegate, set just above if it
            ' was still Nothing.
            Me.InvokeAsync("ContactSelectAll", New Object() {iOwnerID, iObjectTypeID, strDealerCode}, Me.ContactSelectAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the ContactSelectAll completion to ContactSelectAllCompleted handlers.
        ''' </summary>
        Private Sub OnContactSelectAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactSelectAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactSelectAllCompleted(Me, New ContactSelectAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObjectType is a String here, while the other contact calls take an Integer object-type
        ''' ID. The two are not interchangeable on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactUpdate(ByVal DS As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' DS is sent whole, followed by ObjectType and the dealer code. The DataSet returned
            ' by the service is a separate object from DS.
            Dim results() As Object = Me.Invoke("ContactUpdate", New Object() {DS, ObjectType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ContactUpdateAsync(ByVal DS As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String)
            Me.ContactUpdateAsync(DS, ObjectType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking ContactUpdate. DS is passed along by reference, so changes made to it
        ''' before the request is serialized may be sent.
        ''' </summary>
        Public Overloads Sub ContactUpdateAsync(ByVal DS As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactUpdateOperationCompleted Is Nothing) Then
                Me.ContactUpdateOperationCompleted = AddressOf Me.OnContactUpdateOperationCompleted
            End If
            ' The array order DS, ObjectType, strDealerCode must match the synchronous
            ' ContactUpdate parameter list.
            Me.InvokeAsync("ContactUpdate", New Object() {DS, ObjectType, strDealerCode}, Me.ContactUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ContactUpdateCompleted. A failed update shows up as a non-Nothing Error rather
        ''' than an exception.
        ''' </summary>
        Private Sub OnContactUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactUpdateCompleted(Me, New ContactUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same owner and object-type pair as the ContactSelectAll calls, under its own
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationForOwner", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCommunicationForOwner(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iOwnerID, iObjectTypeID and strDealerCode. The DataSet in the reply is read
            ' from the first result slot.
            Dim results() As Object = Me.Invoke("ContactCommunicationForOwner", New Object() {iOwnerID, iObjectTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ContactCommunicationForOwnerAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String)
            Me.ContactCommunicationForOwnerAsync(iOwnerID, iObjectTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the ContactCommunicationForOwner callback once, then queues the request.
        ''' </summary>
        Public Overloads Sub ContactCommunicationForOwnerAsync(ByVal iOwnerID As Integer, ByVal iObjectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactCommunicationForOwnerOperationCompleted Is Nothing) Then
                Me.ContactCommunicationForOwnerOperationCompleted = AddressOf Me.OnContactCommunicationForOwnerOperationCompleted
            End If
            ' Mirrors the synchronous argument array so both paths serialize identically.
            Me.InvokeAsync("ContactCommunicationForOwner", New Object() {iOwnerID, iObjectTypeID, strDealerCode}, Me.ContactCommunicationForOwnerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the ContactCommunicationForOwner result to
        ''' ContactCommunicationForOwnerCompleted subscribers.
        ''' </summary>
        Private Sub OnContactCommunicationForOwnerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactCommunicationForOwnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactCommunicationForOwnerCompleted(Me, New ContactCommunicationForOwnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that returns a Boolean rather than a DataSet. It sends an owner
        ''' ID, a Boolean status and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactWithMarketingFalgsUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactWithMarketingFalgsUpdate(ByVal iOwnerID As Integer, ByVal bMarketingStatus As Boolean, ByVal strDealerCode As String) As Boolean
            ' The operation string is spelled exactly as the method name, which the base class
            ' needs in order to find this method's metadata.
            Dim results() As Object = Me.Invoke("ContactWithMarketingFalgsUpdate", New Object() {iOwnerID, bMarketingStatus, strDealerCode})
            ' Unboxes the first result as a Boolean. If that slot were Nothing, CType would turn
            ' it into False, so a missing value would read the same as a false reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ContactWithMarketingFalgsUpdateAsync(ByVal iOwnerID As Integer, ByVal bMarketingStatus As Boolean, ByVal strDealerCode As String)
            Me.ContactWithMarketingFalgsUpdateAsync(iOwnerID, bMarketingStatus, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the Boolean-returning update in the background. The value arrives only through
        ''' ContactWithMarketingFalgsUpdateCompleted.
        ''' </summary>
        Public Overloads Sub ContactWithMarketingFalgsUpdateAsync(ByVal iOwnerID As Integer, ByVal bMarketingStatus As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactWithMarketingFalgsUpdateOperationCompleted Is Nothing) Then
                Me.ContactWithMarketingFalgsUpdateOperationCompleted = AddressOf Me.OnContactWithMarketingFalgsUpdateOperationCompleted
            End If
            ' Argument order is iOwnerID, bMarketingStatus, strDealerCode, matching the
            ' synchronous method.
            Me.InvokeAsync("ContactWithMarketingFalgsUpdate", New Object() {iOwnerID, bMarketingStatus, strDealerCode}, Me.ContactWithMarketingFalgsUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ContactWithMarketingFalgsUpdateCompleted with the raw result array, whose first
        ''' entry holds the boxed Boolean.
        ''' </summary>
        Private Sub OnContactWithMarketingFalgsUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ContactWithMarketingFalgsUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactWithMarketingFalgsUpdateCompleted(Me, New ContactWithMarketingFalgsUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CommunicationTypeList and FileFormatList share the same signature, an Integer iID plus
        ''' the dealer code, and differ only in operation name and action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommunicationTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommunicationTypeList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, CommunicationTypeList(3, "D01") builds {3, "D01"} and returns the
            ' DataSet found in results(0).
            Dim results() As Object = Me.Invoke("CommunicationTypeList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommunicationTypeListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.CommunicationTypeListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnCommunicationTypeListOperationCompleted in its field on first use, then queues
        ''' the call.
        ''' </summary>
        Public Overloads Sub CommunicationTypeListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommunicationTypeListOperationCompleted Is Nothing) Then
                Me.CommunicationTypeListOperationCompleted = AddressOf Me.OnCommunicationTypeListOperationCompleted
            End If
            ' Passes iID and strDealerCode in the same order as the synchronous call.
            Me.InvokeAsync("CommunicationTypeList", New Object() {iID, strDealerCode}, Me.CommunicationTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the CommunicationTypeList completion to CommunicationTypeListCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OnCommunicationTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommunicationTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommunicationTypeListCompleted(Me, New CommunicationTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as CommunicationTypeList, sent under the FileFormatList action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FileFormatList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FileFormatList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks here. A SOAP fault or transport error is thrown to the caller instead
            ' of being returned.
            Dim results() As Object = Me.Invoke("FileFormatList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub FileFormatListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.FileFormatListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in FileFormatListCompletedEventArgs, which lets
        ''' overlapping FileFormatList requests be told apart.
        ''' </summary>
        Public Overloads Sub FileFormatListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FileFormatListOperationCompleted Is Nothing) Then
                Me.FileFormatListOperationCompleted = AddressOf Me.OnFileFormatListOperationCompleted
            End If
            ' Queues FileFormatList with the cached callback and returns without waiting.
            Me.InvokeAsync("FileFormatList", New Object() {iID, strDealerCode}, Me.FileFormatListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises FileFormatListCompleted only when handlers are attached, so a reply with no
        ''' subscriber is discarded.
        ''' </summary>
        Private Sub OnFileFormatListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FileFormatListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FileFormatListCompleted(Me, New FileFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
