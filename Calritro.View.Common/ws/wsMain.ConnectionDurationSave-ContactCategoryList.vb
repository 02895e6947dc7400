' Extends the wsMain SOAP client with calls that save connection durations, categories and
' definition durations as DataSets, run a product-attachment process, update a customer's last
' statement details, validate a customer by name and postcode, and fetch lists such as menus,
' policies, licensing models, age groups, despatch statuses and contact categories. Each operation
' has three parts. A blocking method calls Invoke and casts the first result. A short Async
' overload forwards with no state. A full Async overload calls InvokeAsync with a completion
' delegate, and that delegate's handler raises the operation's Completed event. Every call carries
' strDealerCode, which the class never stores.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionDurationListAsync(ByVal ConnectionDefinitionDurationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in this
            ' field. Later calls find it set and reuse the same delegate, so repeated calls do not
            ' allocate a new one.
            If (Me.ConnectionDefinitionDurationListOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below, which converts the base class's
                ' result into this operation's typed event args.
                Me.ConnectionDefinitionDurationListOperationCompleted = AddressOf Me.OnConnectionDefinitionDurationListOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply is handled later. The callback is posted
            ' through the synchronization context captured at this call, so a handler attached on
            ' a UI thread runs on that thread. The array order must match the server operation's
            ' parameter order, because values are serialized by position into the wrapped request
            ' element. userState comes back unchanged in the Completed event and is the key
            ' CancelAsync takes to cancel this call.
            Me.InvokeAsync("ConnectionDefinitionDurationList", New Object() {ConnectionDefinitionDurationID, ConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionDurationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous list call ends. arg is the InvokeCompletedEventArgs that the
        ''' base class hands to this callback, carrying the result array, any exception, the
        ''' cancelled flag and the caller's state.
        ''' </summary>
        Private Sub OnConnectionDefinitionDurationListOperationCompleted(ByVal arg As Object)
            ' ConnectionDefinitionDurationListCompletedEvent is the backing field Visual Basic
            ' creates for the event. It is Nothing when no handler is attached, and then the reply
            ' is dropped without being raised, so a caller must subscribe before starting the
            ' call.
            If (Not (Me.ConnectionDefinitionDurationListCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for this callback, since InvokeAsync is the only code shown
                ' that calls it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. A failed
                ' call does not throw here: Error holds the exception, so a handler must check it
                ' before reading any result.
                RaiseEvent ConnectionDefinitionDurationListCompleted(Me, New ConnectionDefinitionDurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDurationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDurationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. The DataSet is written in
            ' its own XML form, schema plus diffgram, so the row states of added, changed and
            ' deleted rows travel with it. A SOAP fault or transport error surfaces as an
            ' exception here rather than as a return value.
            Dim results() As Object = Me.Invoke("ConnectionDurationSave", New Object() {dsChanges, strDealerCode})
            ' results(0) holds the operation's return value. The cast gives Nothing if the reply
            ' carried no DataSet, so callers should test the result before using it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passing Nothing as state means the Completed event gets no caller state back, and
            ' this call has no key of its own for CancelAsync.
            Me.ConnectionDurationSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' As with the list call above, the delegate is created once and reused by every later
            ' save started from this instance.
            If (Me.ConnectionDurationSaveOperationCompleted Is Nothing) Then
                Me.ConnectionDurationSaveOperationCompleted = AddressOf Me.OnConnectionDurationSaveOperationCompleted
            End If
            ' The same DataSet object is serialized when the request is sent. Changing its rows
            ' before the call completes can change what reaches the server, so callers should
            ' leave it untouched until the Completed event fires.
            Me.InvokeAsync("ConnectionDurationSave", New Object() {dsChanges, strDealerCode}, Me.ConnectionDurationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous save; it runs on the context captured when
        ''' ConnectionDurationSaveAsync was called.
        ''' </summary>
        Private Sub OnConnectionDurationSaveOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the saved DataSet returned by the server is discarded silently.
            If (Not (Me.ConnectionDurationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args wrap the result array, so the returned DataSet is only as valid as
                ' Error and Cancelled allow. A handler should read the result only when both show
                ' success.
                RaiseEvent ConnectionDurationSaveCompleted(Me, New ConnectionDurationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata through the name given, so the string must
            ' match the method's own name. Renaming one without the other breaks the call at run
            ' time, not at compile time.
            Dim results() As Object = Me.Invoke("ConnectionCategorySave", New Object() {dsChanges, strDealerCode})
            ' Same cast as the other save calls: the server's DataSet or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with no state, so concurrent category saves cannot be told apart in the
            ' Completed event by their state.
            Me.ConnectionCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and shared by all later category saves on this
            ' instance.
            If (Me.ConnectionCategorySaveOperationCompleted Is Nothing) Then
                Me.ConnectionCategorySaveOperationCompleted = AddressOf Me.OnConnectionCategorySaveOperationCompleted
            End If
            ' Sends the changes DataSet and the dealer code in that order, matching the blocking
            ' ConnectionCategorySave.
            Me.InvokeAsync("ConnectionCategorySave", New Object() {dsChanges, strDealerCode}, Me.ConnectionCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the category save; the event below is raised only if someone listens.
        ''' </summary>
        Private Sub OnConnectionCategorySaveOperationCompleted(ByVal arg As Object)
            ' Checking the backing field avoids building an args object that nobody would receive.
            If (Not (Me.ConnectionCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionCategorySaveCompleted(Me, New ConnectionCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionDurationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionDurationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as the other save calls, a changes DataSet followed by the dealer
            ' code, but routed to the definition-duration save operation.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionDurationSave", New Object() {dsChanges, strDealerCode})
            ' Returns the server's DataSet, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionDurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload; the caller gets no state back in the completion.
            Me.ConnectionDefinitionDurationSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionDurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set once here and reused by every later definition-duration save.
            If (Me.ConnectionDefinitionDurationSaveOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionDurationSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionDurationSaveOperationCompleted
            End If
            ' Starts the save without blocking. The outcome, including any server fault, arrives
            ' only through ConnectionDefinitionDurationSaveCompleted.
            Me.InvokeAsync("ConnectionDefinitionDurationSave", New Object() {dsChanges, strDealerCode}, Me.ConnectionDefinitionDurationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that turns the base class's result into the typed save args.
        ''' </summary>
        Private Sub OnConnectionDefinitionDurationSaveOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached.
            If (Not (Me.ConnectionDefinitionDurationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionDurationSaveCompleted(Me, New ConnectionDefinitionDurationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttachProductsToConnectiondefinitionProcess", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttachProductsToConnectiondefinitionProcess(ByVal strDealerCode As String) As Integer
            ' Only the dealer code is sent; the process takes no other input from the client.
            Dim results() As Object = Me.Invoke("AttachProductsToConnectiondefinitionProcess", New Object() {strDealerCode})
            ' The result is an Integer. If results(0) were Nothing, CType would give 0, so a 0
            ' result cannot be told apart from an empty reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AttachProductsToConnectiondefinitionProcessAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as state to the overload that starts the process.
            Me.AttachProductsToConnectiondefinitionProcessAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AttachProductsToConnectiondefinitionProcessAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous start and reused by every later
            ' one.
            If (Me.AttachProductsToConnectiondefinitionProcessOperationCompleted Is Nothing) Then
                Me.AttachProductsToConnectiondefinitionProcessOperationCompleted = AddressOf Me.OnAttachProductsToConnectiondefinitionProcessOperationCompleted
            End If
            ' Returns before the process finishes; its Integer result comes back only through
            ' AttachProductsToConnectiondefinitionProcessCompleted.
            Me.InvokeAsync("AttachProductsToConnectiondefinitionProcess", New Object() {strDealerCode}, Me.AttachProductsToConnectiondefinitionProcessOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of the asynchronous process run.
        ''' </summary>
        Private Sub OnAttachProductsToConnectiondefinitionProcessOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Integer result and any error are dropped.
            If (Not (Me.AttachProductsToConnectiondefinitionProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AttachProductsToConnectiondefinitionProcessCompleted(Me, New AttachProductsToConnectiondefinitionProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateCustomerLastAccountStatmentDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateCustomerLastAccountStatmentDetails(ByVal CutoffDate As Date, ByVal CustomerId As Integer, ByVal strDealerCode As String, ByVal LastStatmentClosingBalance As Decimal) As System.Data.DataSet
            ' CutoffDate is sent as an XML date-time and LastStatmentClosingBalance as an XML
            ' decimal, so the balance keeps its decimal precision instead of passing through a
            ' floating-point type. The values go in signature order, with the dealer code third,
            ' before the balance.
            Dim results() As Object = Me.Invoke("UpdateCustomerLastAccountStatmentDetails", New Object() {CutoffDate, CustomerId, strDealerCode, LastStatmentClosingBalance})
            ' The update returns a DataSet, which may be Nothing if the server sends none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateCustomerLastAccountStatmentDetailsAsync(ByVal CutoffDate As Date, ByVal CustomerId As Integer, ByVal strDealerCode As String, ByVal LastStatmentClosingBalance As Decimal)
            ' Forwards all four values unchanged, with Nothing as state.
            Me.UpdateCustomerLastAccountStatmentDetailsAsync(CutoffDate, CustomerId, strDealerCode, LastStatmentClosingBalance, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateCustomerLastAccountStatmentDetailsAsync(ByVal CutoffDate As Date, ByVal CustomerId As Integer, ByVal strDealerCode As String, ByVal LastStatmentClosingBalance As Decimal, ByVal userState As Object)
            ' The delegate is created on the first asynchronous update and reused afterwards.
            If (Me.UpdateCustomerLastAccountStatmentDetailsOperationCompleted Is Nothing) Then
                Me.UpdateCustomerLastAccountStatmentDetailsOperationCompleted = AddressOf Me.OnUpdateCustomerLastAccountStatmentDetailsOperationCompleted
            End If
            ' The argument array must keep the same order as the blocking call. Swapping
            ' CustomerId and the balance would still compile with Option Strict Off, yet send the
            ' values to the wrong parameters.
            Me.InvokeAsync("UpdateCustomerLastAccountStatmentDetails", New Object() {CutoffDate, CustomerId, strDealerCode, LastStatmentClosingBalance}, Me.UpdateCustomerLastAccountStatmentDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the asynchronous statement update.
        ''' </summary>
        Private Sub OnUpdateCustomerLastAccountStatmentDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCustomerLastAccountStatmentDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through so the handler can tell a failed update
                ' from a successful one.
                RaiseEvent UpdateCustomerLastAccountStatmentDetailsCompleted(Me, New UpdateCustomerLastAccountStatmentDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerNameAndPostCodeValidate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerNameAndPostCodeValidate(ByVal sFirstName As String, ByVal sPostCode As String, ByVal strDealerCode As String, ByVal sLastName As String) As System.Data.DataSet
            ' The dealer code sits between the postcode and the last name. Keep that position:
            ' swapping two String arguments compiles cleanly but silently sends the wrong values.
            Dim results() As Object = Me.Invoke("CustomerNameAndPostCodeValidate", New Object() {sFirstName, sPostCode, strDealerCode, sLastName})
            ' Returns whatever DataSet the server produces for the given name and postcode; the
            ' client applies no checks of its own to the strings.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerNameAndPostCodeValidateAsync(ByVal sFirstName As String, ByVal sPostCode As String, ByVal strDealerCode As String, ByVal sLastName As String)
            ' Forwards the four strings in the same order as the blocking call, with no state.
            Me.CustomerNameAndPostCodeValidateAsync(sFirstName, sPostCode, strDealerCode, sLastName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerNameAndPostCodeValidateAsync(ByVal sFirstName As String, ByVal sPostCode As String, ByVal strDealerCode As String, ByVal sLastName As String, ByVal userState As Object)
            ' The delegate is set once per instance here and reused by every later validation.
            If (Me.CustomerNameAndPostCodeValidateOperationCompleted Is Nothing) Then
                Me.CustomerNameAndPostCodeValidateOperationCompleted = AddressOf Me.OnCustomerNameAndPostCodeValidateOperationCompleted
            End If
            ' Empty or Nothing strings are passed through as they are; the client does no trimming
            ' or checking before sending.
            Me.InvokeAsync("CustomerNameAndPostCodeValidate", New Object() {sFirstName, sPostCode, strDealerCode, sLastName}, Me.CustomerNameAndPostCodeValidateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous validation finishes.
        ''' </summary>
        Private Sub OnCustomerNameAndPostCodeValidateOperationCompleted(ByVal arg As Object)
            ' The validation result is lost if no handler is attached at this point.
            If (Not (Me.CustomerNameAndPostCodeValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerNameAndPostCodeValidateCompleted(Me, New CustomerNameAndPostCodeValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ApplicationMenuList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationMenuList(ByVal MenuPage As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' MenuPage is sent first and the dealer code second, matching the operation's
            ' parameter order.
            Dim results() As Object = Me.Invoke("ApplicationMenuList", New Object() {MenuPage, strDealerCode})
            ' Returns the menu DataSet, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationMenuListAsync(ByVal MenuPage As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as state.
            Me.ApplicationMenuListAsync(MenuPage, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationMenuListAsync(ByVal MenuPage As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous menu request and reused after
            ' that.
            If (Me.ApplicationMenuListOperationCompleted Is Nothing) Then
                Me.ApplicationMenuListOperationCompleted = AddressOf Me.OnApplicationMenuListOperationCompleted
            End If
            ' The call returns at once; the menu arrives through ApplicationMenuListCompleted on
            ' the captured context.
            Me.InvokeAsync("ApplicationMenuList", New Object() {MenuPage, strDealerCode}, Me.ApplicationMenuListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the menu request.
        ''' </summary>
        Private Sub OnApplicationMenuListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationMenuListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ApplicationMenuListCompleted(Me, New ApplicationMenuListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OverReceivePolicyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OverReceivePolicyList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The only input is the dealer code, so every call for the same dealer sends an
            ' identical request.
            Dim results() As Object = Me.Invoke("OverReceivePolicyList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OverReceivePolicyListAsync(ByVal strDealerCode As String)
            ' Forwards with no state to the overload that starts the request.
            Me.OverReceivePolicyListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OverReceivePolicyListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and reused by later policy list requests.
            If (Me.OverReceivePolicyListOperationCompleted Is Nothing) Then
                Me.OverReceivePolicyListOperationCompleted = AddressOf Me.OnOverReceivePolicyListOperationCompleted
            End If
            ' Starts the request; the result comes back through OverReceivePolicyListCompleted.
            Me.InvokeAsync("OverReceivePolicyList", New Object() {strDealerCode}, Me.OverReceivePolicyListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the policy list outcome from the base class.
        ''' </summary>
        Private Sub OnOverReceivePolicyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.OverReceivePolicyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OverReceivePolicyListCompleted(Me, New OverReceivePolicyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PasswordPolicyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PasswordPolicyList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Like the other dealer-only lists, sends just strDealerCode and casts the first
            ' result to a DataSet.
            Dim results() As Object = Me.Invoke("PasswordPolicyList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PasswordPolicyListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as state.
            Me.PasswordPolicyListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PasswordPolicyListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set once per instance and reused afterwards.
            If (Me.PasswordPolicyListOperationCompleted Is Nothing) Then
                Me.PasswordPolicyListOperationCompleted = AddressOf Me.OnPasswordPolicyListOperationCompleted
            End If
            ' The result comes back only through PasswordPolicyListCompleted, which a caller must
            ' subscribe to before this call.
            Me.InvokeAsync("PasswordPolicyList", New Object() {strDealerCode}, Me.PasswordPolicyListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises the password policy event when a listener exists.
        ''' </summary>
        Private Sub OnPasswordPolicyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PasswordPolicyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PasswordPolicyListCompleted(Me, New PasswordPolicyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LicensingModelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicensingModelList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the dealer code and returns the server's DataSet unchanged.
            Dim results() As Object = Me.Invoke("LicensingModelList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LicensingModelListAsync(ByVal strDealerCode As String)
            ' Forwards with no caller state.
            Me.LicensingModelListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LicensingModelListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous request and kept for later ones.
            If (Me.LicensingModelListOperationCompleted Is Nothing) Then
                Me.LicensingModelListOperationCompleted = AddressOf Me.OnLicensingModelListOperationCompleted
            End If
            Me.InvokeAsync("LicensingModelList", New Object() {strDealerCode}, Me.LicensingModelListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base completion data into LicensingModelListCompletedEventArgs.
        ''' </summary>
        Private Sub OnLicensingModelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LicensingModelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LicensingModelListCompleted(Me, New LicensingModelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgeGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgeGroupList(ByVal AgeGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' AgeGroupID goes as a plain integer. No range check is done here, so any value,
            ' including 0 or a negative number, reaches the server.
            Dim results() As Object = Me.Invoke("AgeGroupList", New Object() {AgeGroupID, strDealerCode})
            ' Returns the age group DataSet or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AgeGroupListAsync(ByVal AgeGroupID As Integer, ByVal strDealerCode As String)
            ' Forwards the ID and dealer code with Nothing as state.
            Me.AgeGroupListAsync(AgeGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgeGroupListAsync(ByVal AgeGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and reused by every later age group request.
            If (Me.AgeGroupListOperationCompleted Is Nothing) Then
                Me.AgeGroupListOperationCompleted = AddressOf Me.OnAgeGroupListOperationCompleted
            End If
            ' The ID goes before the dealer code, as in the blocking AgeGroupList.
            Me.InvokeAsync("AgeGroupList", New Object() {AgeGroupID, strDealerCode}, Me.AgeGroupListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the age group request.
        ''' </summary>
        Private Sub OnAgeGroupListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgeGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AgeGroupListCompleted(Me, New AgeGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchStatusList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Dealer-only list call; the returned DataSet is cast from the first result.
            Dim results() As Object = Me.Invoke("DespatchStatusList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchStatusListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as state.
            Me.DespatchStatusListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchStatusListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set on the first asynchronous request and reused afterwards.
            If (Me.DespatchStatusListOperationCompleted Is Nothing) Then
                Me.DespatchStatusListOperationCompleted = AddressOf Me.OnDespatchStatusListOperationCompleted
            End If
            ' Starts the request; the outcome, including any fault, arrives through
            ' DespatchStatusListCompleted.
            Me.InvokeAsync("DespatchStatusList", New Object() {strDealerCode}, Me.DespatchStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the despatch status outcome.
        ''' </summary>
        Private Sub OnDespatchStatusListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.DespatchStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchStatusListCompleted(Me, New DespatchStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCategoryList(ByVal ContactCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ContactCategoryID is sent as an integer with no client-side range check, followed by
            ' the dealer code. The order must match the server operation's parameters.
            Dim results() As Object = Me.Invoke("ContactCategoryList", New Object() {ContactCategoryID, strDealerCode})
            ' Returns the category DataSet, or Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ContactCategoryListAsync(ByVal ContactCategoryID As Integer, ByVal strDealerCode As String)
            ' Forwards the ID and dealer code with Nothing as state, so the caller gets no state
            ' back in the completion.
            Me.ContactCategoryListAsync(ContactCategoryID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
