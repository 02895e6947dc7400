' Client-side SOAP proxy calls for a set of lookup lists, customer shared-account-manager and
' customer-history reads, and a customer-history save, each returning a DataSet. Each operation
' follows the same pattern: a blocking function passes its arguments to the inherited Invoke and
' casts the first result to a DataSet. A pair of Async overloads hands the same argument array to
' InvokeAsync together with a completion delegate that is created once and then kept in a field.
' That delegate's handler turns the framework's InvokeCompletedEventArgs into an
' operation-specific event. The same proxy instance holds the cached delegates and event handlers
' for every operation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the ContactCategoryList call in the background and returns at once; the DataSet,
        ''' or any error, reaches callers only through the ContactCategoryListCompleted event.
        ''' </summary>
        Public Overloads Sub ContactCategoryListAsync(ByVal ContactCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field, so later
            ' calls reuse the same delegate instead of allocating a new one each time.
            If (Me.ContactCategoryListOperationCompleted Is Nothing) Then
                Me.ContactCategoryListOperationCompleted = AddressOf Me.OnContactCategoryListOperationCompleted
            End If
            ' The argument array is positional and must match the server method's parameter order
            ' (category ID first, then dealer code). userState travels with the request and comes
            ' back in the event args, so callers can tell concurrent calls apart; CancelAsync on
            ' the base class takes the same value to pick which pending call to cancel.
            Me.InvokeAsync("ContactCategoryList", New Object() {ContactCategoryID, strDealerCode}, Me.ContactCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, successfully, with an error, or after cancellation.
        ''' InvokeAsync posts it through the synchronization context captured when the call started,
        ''' so a UI caller gets the event on its own thread.
        ''' </summary>
        Private Sub OnContactCategoryListOperationCompleted(ByVal arg As Object)
            ' ContactCategoryListCompletedEvent is the hidden backing field VB generates for the
            ' event. If no handler is attached, the result is dropped without building event args,
            ' and a server error is never surfaced.
            If (Not (Me.ContactCategoryListCompletedEvent) Is Nothing) Then
                ' arg is declared as Object because the framework callback is a
                ' SendOrPostCallback, but InvokeAsync always passes an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. Handlers should check Error and Cancelled before using the result.
                RaiseEvent ContactCategoryListCompleted(Me, New ContactCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute maps this function to its SOAP action. Literal use with Wrapped style
        ''' means the request body is a single element named after the operation, holding one child
        ''' element per parameter in the given request namespace. The response is read the same way
        ''' from the response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DemographicCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DemographicCategoryList(ByVal DemographicCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke serializes the arguments, sends the request and blocks until the reply is
            ' parsed. A SOAP fault comes back as a SoapException and a transport failure as a
            ' WebException, so the cast below never runs in those cases.
            Dim results() As Object = Me.Invoke("DemographicCategoryList", New Object() {DemographicCategoryID, strDealerCode})
            ' Element 0 of the results holds the web method's return value. If the server returns
            ' no DataSet, CType yields Nothing rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload; it passes Nothing as userState, so the completed event cannot tell
        ''' this call apart from other calls made the same way.
        ''' </summary>
        Public Overloads Sub DemographicCategoryListAsync(ByVal DemographicCategoryID As Integer, ByVal strDealerCode As String)
            Me.DemographicCategoryListAsync(DemographicCategoryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the contact-category call. The integer ID is sent first and the dealer
        ''' code second, mirroring the synchronous DemographicCategoryList.
        ''' </summary>
        Public Overloads Sub DemographicCategoryListAsync(ByVal DemographicCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate cached once per proxy instance; it stays valid because the handler below
            ' reads all of its data from arg, not from fields.
            If (Me.DemographicCategoryListOperationCompleted Is Nothing) Then
                Me.DemographicCategoryListOperationCompleted = AddressOf Me.OnDemographicCategoryListOperationCompleted
            End If
            ' The operation name here must equal the one in the synchronous call's attribute
            ' mapping, or InvokeAsync cannot find the method metadata.
            Me.InvokeAsync("DemographicCategoryList", New Object() {DemographicCategoryID, strDealerCode}, Me.DemographicCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the demographic list. It only forwards the outcome and does not
        ''' inspect the DataSet.
        ''' </summary>
        Private Sub OnDemographicCategoryListOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody subscribed to DemographicCategoryListCompleted.
            If (Not (Me.DemographicCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because the event args wrap the raw Results array, the DataSet is read from
                ' element 0 by the args class, as in the synchronous function.
                RaiseEvent DemographicCategoryListCompleted(Me, New DemographicCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IndustryCategoryList takes only the dealer code, so its SOAP request body carries a
        ''' single parameter element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IndustryCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IndustryCategoryList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-element argument array: the service receives just strDealerCode.
            Dim results() As Object = Me.Invoke("IndustryCategoryList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub IndustryCategoryListAsync(ByVal strDealerCode As String)
            Me.IndustryCategoryListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of IndustryCategoryList. It shares no state with the other operations except
        ''' the proxy's connection settings inherited from SoapHttpClientProtocol.
        ''' </summary>
        Public Overloads Sub IndustryCategoryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation keeps the delegate identical across calls for this operation.
            If (Me.IndustryCategoryListOperationCompleted Is Nothing) Then
                Me.IndustryCategoryListOperationCompleted = AddressOf Me.OnIndustryCategoryListOperationCompleted
            End If
            ' The one-element array here must stay in step with the synchronous call's array if
            ' parameters are ever added.
            Me.InvokeAsync("IndustryCategoryList", New Object() {strDealerCode}, Me.IndustryCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises IndustryCategoryListCompleted with whatever the call produced, including a
        ''' failure in Error.
        ''' </summary>
        Private Sub OnIndustryCategoryListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome of the industry list call is discarded.
            If (Not (Me.IndustryCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IndustryCategoryListCompleted(Me, New IndustryCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TurnoverLevelList is another dealer-code-only lookup with the same wrapped literal
        ''' binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TurnoverLevelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TurnoverLevelList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The blocking call; the caller's thread waits for the full round trip.
            Dim results() As Object = Me.Invoke("TurnoverLevelList", New Object() {strDealerCode})
            ' Cast of the first result; any non-DataSet return type would raise
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Overloads Sub TurnoverLevelListAsync(ByVal strDealerCode As String)
            Me.TurnoverLevelListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Begins TurnoverLevelList without blocking. Completion is reported through
        ''' TurnoverLevelListCompleted.
        ''' </summary>
        Public Overloads Sub TurnoverLevelListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TurnoverLevelListOperationCompleted Is Nothing) Then
                Me.TurnoverLevelListOperationCompleted = AddressOf Me.OnTurnoverLevelListOperationCompleted
            End If
            ' Arguments, cached callback and userState go to InvokeAsync in that order, as its
            ' signature requires.
            Me.InvokeAsync("TurnoverLevelList", New Object() {strDealerCode}, Me.TurnoverLevelListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into the turnover-specific event.
        ''' </summary>
        Private Sub OnTurnoverLevelListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.TurnoverLevelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TurnoverLevelListCompleted(Me, New TurnoverLevelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmployeeCountLevelList has one dealer-code parameter, like the other level lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeCountLevelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function EmployeeCountLevelList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The request is sent synchronously and the response deserialized before returning.
            Dim results() As Object = Me.Invoke("EmployeeCountLevelList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub EmployeeCountLevelListAsync(ByVal strDealerCode As String)
            Me.EmployeeCountLevelListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the employee-count levels.
        ''' </summary>
        Public Overloads Sub EmployeeCountLevelListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigns the callback only if it is still Nothing, so repeated calls leave the field
            ' unchanged.
            If (Me.EmployeeCountLevelListOperationCompleted Is Nothing) Then
                Me.EmployeeCountLevelListOperationCompleted = AddressOf Me.OnEmployeeCountLevelListOperationCompleted
            End If
            ' The operation name string and the array order must match the web method definition.
            Me.InvokeAsync("EmployeeCountLevelList", New Object() {strDealerCode}, Me.EmployeeCountLevelListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that forwards the employee-count result.
        ''' </summary>
        Private Sub OnEmployeeCountLevelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeCountLevelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object carries the same four values the framework reported.
                RaiseEvent EmployeeCountLevelListCompleted(Me, New EmployeeCountLevelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MobilePhoneCountLevelList follows the dealer-code-only lookup shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MobilePhoneCountLevelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function MobilePhoneCountLevelList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking invocation with a single argument.
            Dim results() As Object = Me.Invoke("MobilePhoneCountLevelList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub MobilePhoneCountLevelListAsync(ByVal strDealerCode As String)
            Me.MobilePhoneCountLevelListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the mobile phone count levels.
        ''' </summary>
        Public Overloads Sub MobilePhoneCountLevelListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.MobilePhoneCountLevelListOperationCompleted Is Nothing) Then
                Me.MobilePhoneCountLevelListOperationCompleted = AddressOf Me.OnMobilePhoneCountLevelListOperationCompleted
            End If
            ' The cached delegate is passed so the framework can call back when the response
            ' arrives.
            Me.InvokeAsync("MobilePhoneCountLevelList", New Object() {strDealerCode}, Me.MobilePhoneCountLevelListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to MobilePhoneCountLevelListCompleted.
        ''' </summary>
        Private Sub OnMobilePhoneCountLevelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.MobilePhoneCountLevelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MobilePhoneCountLevelListCompleted(Me, New MobilePhoneCountLevelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ServiceLevelList is a dealer-code-only lookup bound like the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ServiceLevelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ServiceLevelList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Synchronous round trip carrying one parameter.
            Dim results() As Object = Me.Invoke("ServiceLevelList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub ServiceLevelListAsync(ByVal strDealerCode As String)
            Me.ServiceLevelListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the service levels.
        ''' </summary>
        Public Overloads Sub ServiceLevelListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ServiceLevelListOperationCompleted Is Nothing) Then
                Me.ServiceLevelListOperationCompleted = AddressOf Me.OnServiceLevelListOperationCompleted
            End If
            ' The arguments are boxed into an Object array because Invoke and InvokeAsync are
            ' untyped.
            Me.InvokeAsync("ServiceLevelList", New Object() {strDealerCode}, Me.ServiceLevelListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the service level list.
        ''' </summary>
        Private Sub OnServiceLevelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceLevelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceLevelListCompleted(Me, New ServiceLevelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TariffProfitabilityList sends an ID together with the dealer code. The server decides
        ''' how the ID filters the rows; nothing here checks its value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProfitabilityList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TariffProfitabilityList(ByVal iTariffProfitabilityID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The ID comes first and the dealer code second; swapping them would change the
            ' serialized element order the server expects.
            Dim results() As Object = Me.Invoke("TariffProfitabilityList", New Object() {iTariffProfitabilityID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub TariffProfitabilityListAsync(ByVal iTariffProfitabilityID As Integer, ByVal strDealerCode As String)
            Me.TariffProfitabilityListAsync(iTariffProfitabilityID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the tariff profitability list, with the same two-argument order as the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub TariffProfitabilityListAsync(ByVal iTariffProfitabilityID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TariffProfitabilityListOperationCompleted Is Nothing) Then
                Me.TariffProfitabilityListOperationCompleted = AddressOf Me.OnTariffProfitabilityListOperationCompleted
            End If
            ' Integer ID, dealer code, cached callback, then the caller's state object.
            Me.InvokeAsync("TariffProfitabilityList", New Object() {iTariffProfitabilityID, strDealerCode}, Me.TariffProfitabilityListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TariffProfitabilityListCompleted from the framework's completion args.
        ''' </summary>
        Private Sub OnTariffProfitabilityListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TariffProfitabilityListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TariffProfitabilityListCompleted(Me, New TariffProfitabilityListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BonusBandList takes a band ID and the dealer code, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BonusBandList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function BonusBandList(ByVal iBonusBandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call; the Integer is serialized as an XML integer element.
            Dim results() As Object = Me.Invoke("BonusBandList", New Object() {iBonusBandID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Overloads Sub BonusBandListAsync(ByVal iBonusBandID As Integer, ByVal strDealerCode As String)
            Me.BonusBandListAsync(iBonusBandID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for BonusBandList.
        ''' </summary>
        Public Overloads Sub BonusBandListAsync(ByVal iBonusBandID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BonusBandListOperationCompleted Is Nothing) Then
                Me.BonusBandListOperationCompleted = AddressOf Me.OnBonusBandListOperationCompleted
            End If
            ' Its completion delegate is separate from the one used by BonusBandListNew.
            Me.InvokeAsync("BonusBandList", New Object() {iBonusBandID, strDealerCode}, Me.BonusBandListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards BonusBandList completion.
        ''' </summary>
        Private Sub OnBonusBandListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BonusBandListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BonusBandListCompleted(Me, New BonusBandListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BonusBandListNew is a separate SOAP operation with the same parameters as BonusBandList.
        ''' The two are bound to different action URIs and request elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BonusBandListNew", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function BonusBandListNew(ByVal iBonusBandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Calls the BonusBandListNew operation, not BonusBandList; the name string selects the
            ' method on the server.
            Dim results() As Object = Me.Invoke("BonusBandListNew", New Object() {iBonusBandID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub BonusBandListNewAsync(ByVal iBonusBandID As Integer, ByVal strDealerCode As String)
            Me.BonusBandListNewAsync(iBonusBandID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for BonusBandListNew, with its own cached delegate and event.
        ''' </summary>
        Public Overloads Sub BonusBandListNewAsync(ByVal iBonusBandID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BonusBandListNewOperationCompleted Is Nothing) Then
                Me.BonusBandListNewOperationCompleted = AddressOf Me.OnBonusBandListNewOperationCompleted
            End If
            ' An ID and dealer code array, the same shape as BonusBandList but routed to the New
            ' operation.
            Me.InvokeAsync("BonusBandListNew", New Object() {iBonusBandID, strDealerCode}, Me.BonusBandListNewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises BonusBandListNewCompleted. Handlers attached to BonusBandListCompleted are not
        ''' notified.
        ''' </summary>
        Private Sub OnBonusBandListNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.BonusBandListNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BonusBandListNewCompleted(Me, New BonusBandListNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ListCustomerSharedAccountManager takes three integers and the dealer code.
        ''' iWithAccountManager is sent as an Integer, so any flag meaning is decided on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCustomerSharedAccountManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListCustomerSharedAccountManager(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal iWithAccountManager As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Customer ID, employee ID, iWithAccountManager and dealer code, in exactly this
            ' order, which must match the web method's parameter list.
            Dim results() As Object = Me.Invoke("ListCustomerSharedAccountManager", New Object() {iCustomerID, iEmployeeID, iWithAccountManager, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Four-argument overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListCustomerSharedAccountManagerAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal iWithAccountManager As Integer, ByVal strDealerCode As String)
            Me.ListCustomerSharedAccountManagerAsync(iCustomerID, iEmployeeID, iWithAccountManager, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the shared account manager list, using the same four-argument order as
        ''' the blocking call.
        ''' </summary>
        Public Overloads Sub ListCustomerSharedAccountManagerAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal iWithAccountManager As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListCustomerSharedAccountManagerOperationCompleted Is Nothing) Then
                Me.ListCustomerSharedAccountManagerOperationCompleted = AddressOf Me.OnListCustomerSharedAccountManagerOperationCompleted
            End If
            ' Misordering these same-typed Integers would go unnoticed at compile time, because
            ' all three are Integer.
            Me.InvokeAsync("ListCustomerSharedAccountManager", New Object() {iCustomerID, iEmployeeID, iWithAccountManager, strDealerCode}, Me.ListCustomerSharedAccountManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to ListCustomerSharedAccountManagerCompleted.
        ''' </summary>
        Private Sub OnListCustomerSharedAccountManagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListCustomerSharedAccountManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCustomerSharedAccountManagerCompleted(Me, New ListCustomerSharedAccountManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ListPremisesType takes a premises ID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListPremisesType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListPremisesType(ByVal iPremisesID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call with two arguments.
            Dim results() As Object = Me.Invoke("ListPremisesType", New Object() {iPremisesID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub ListPremisesTypeAsync(ByVal iPremisesID As Integer, ByVal strDealerCode As String)
            Me.ListPremisesTypeAsync(iPremisesID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the premises type list.
        ''' </summary>
        Public Overloads Sub ListPremisesTypeAsync(ByVal iPremisesID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListPremisesTypeOperationCompleted Is Nothing) Then
                Me.ListPremisesTypeOperationCompleted = AddressOf Me.OnListPremisesTypeOperationCompleted
            End If
            Me.InvokeAsync("ListPremisesType", New Object() {iPremisesID, strDealerCode}, Me.ListPremisesTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListPremisesTypeCompleted when a handler exists.
        ''' </summary>
        Private Sub OnListPremisesTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListPremisesTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListPremisesTypeCompleted(Me, New ListPremisesTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustomerHistoryList takes a history ID, a customer ID and the dealer code. Both IDs are
        ''' Integers, so their order matters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerHistoryList(ByVal iCustomerHistoryID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' History ID, customer ID, dealer code, in the same order as the declared parameters.
            Dim results() As Object = Me.Invoke("CustomerHistoryList", New Object() {iCustomerHistoryID, iCustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub CustomerHistoryListAsync(ByVal iCustomerHistoryID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            Me.CustomerHistoryListAsync(iCustomerHistoryID, iCustomerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async start for the customer history list with the same three-argument order.
        ''' </summary>
        Public Overloads Sub CustomerHistoryListAsync(ByVal iCustomerHistoryID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerHistoryListOperationCompleted Is Nothing) Then
                Me.CustomerHistoryListOperationCompleted = AddressOf Me.OnCustomerHistoryListOperationCompleted
            End If
            Me.InvokeAsync("CustomerHistoryList", New Object() {iCustomerHistoryID, iCustomerID, strDealerCode}, Me.CustomerHistoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to CustomerHistoryListCompleted.
        ''' </summary>
        Private Sub OnCustomerHistoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerHistoryListCompleted(Me, New CustomerHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustomerHistorySave sends a DataSet of changes and returns a DataSet. Because the
        ''' DataSet is serialized into the SOAP body and rebuilt from the response, the returned
        ''' object is always a different instance from dsChanges.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerHistorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerHistorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The dsChanges DataSet is written into the request as XML. Changes made to the
            ' server's copy never flow back into the caller's object, so callers must read any
            ' saved or refreshed values from the returned DataSet.
            Dim results() As Object = Me.Invoke("CustomerHistorySave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Save overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub CustomerHistorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CustomerHistorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async save. dsChanges is serialized when the request is sent, so editing it before
        ''' completion can race with that serialization.
        ''' </summary>
        Public Overloads Sub CustomerHistorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerHistorySaveOperationCompleted Is Nothing) Then
                Me.CustomerHistorySaveOperationCompleted = AddressOf Me.OnCustomerHistorySaveOperationCompleted
            End If
            ' The DataSet and dealer code go to InvokeAsync; the outcome of the save arrives only
            ' through CustomerHistorySaveCompleted.
            Me.InvokeAsync("CustomerHistorySave", New Object() {dsChanges, strDealerCode}, Me.CustomerHistorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the save. Without a subscriber, a failed save passes unnoticed.
        ''' </summary>
        Private Sub OnCustomerHistorySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerHistorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any fault from the save, so handlers should check it before
                ' trusting the returned DataSet.
                RaiseEvent CustomerHistorySaveCompleted(Me, New CustomerHistorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
