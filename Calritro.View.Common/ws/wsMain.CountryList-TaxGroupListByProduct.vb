' Client calls to a SOAP service for country, VAT rule, tax group and notification data. Each
' operation is offered as a blocking function and two event-based asynchronous subs, and every
' operation takes a dealer code string as its last argument. The blocking form hands the operation
' name and an argument array to the base class's Invoke, waits for the reply and casts its first
' value. The asynchronous form lazily stores one callback delegate per operation and starts
' InvokeAsync. On completion the matching handler wraps the results in typed event arguments and
' raises the matching Completed event, which needs a subscriber before the call starts.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CountryList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the operation by this string among this class's methods that carry
            ' SoapDocumentMethodAttribute, so the string must stay equal to the function's own
            ' name. The array must list the arguments in the same order and types as the
            ' signature. The call blocks the calling thread until the response arrives or the
            ' protocol's Timeout elapses. A SOAP fault from the service comes back as a
            ' SoapException, and a transport failure comes back as a WebException.
            Dim results() As Object = Me.Invoke("CountryList", New Object() {strDealerCode})
            ' Invoke returns the deserialized reply values with the return value first, so index 0
            ' holds the DataSet. CType lets a Nothing result through unchanged, so callers can
            ' receive Nothing rather than an empty DataSet and should test for it before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CountryListAsync(ByVal strDealerCode As String)
            ' Passing Nothing as userState means the completion event carries no caller token. A
            ' caller with several CountryList requests pending at once cannot then tell their
            ' replies apart by UserState.
            Me.CountryListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CountryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and cached in the instance
            ' field, so every later CountryListAsync on the same instance reuses the same
            ' SendOrPostCallback instead of allocating a new one.
            If (Me.CountryListOperationCompleted Is Nothing) Then
                Me.CountryListOperationCompleted = AddressOf Me.OnCountryListOperationCompleted
            End If
            ' InvokeAsync returns at once and the request is sent in the background. The base
            ' class captures the current synchronization context here and posts the callback
            ' through it, so in a Windows Forms or ASP.NET context the Completed event runs where
            ' the call was started. userState is handed back unchanged in the event arguments.
            Me.InvokeAsync("CountryList", New Object() {strDealerCode}, Me.CountryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion callback is shared by every CountryListAsync call on this instance. arg
        ''' is typed Object only because SendOrPostCallback takes an Object.
        ''' </summary>
        Private Sub OnCountryListOperationCompleted(ByVal arg As Object)
            ' CountryListCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' CountryListCompleted event. When it is Nothing no handler is attached, and the
            ' reply, including any error, is dropped without notice, so subscribe before calling
            ' CountryListAsync.
            If (Not (Me.CountryListCompletedEvent) Is Nothing) Then
                ' The base class reports completion with an InvokeCompletedEventArgs. This cast
                ' from Object recovers its Results array, Error, Cancelled flag and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are copied into the operation-specific event arguments. A
                ' handler should check Error and Cancelled before reading the DataSet, because a
                ' failed or cancelled call produced no results.
                RaiseEvent CountryListCompleted(Me, New CountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OperationalCountryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OperationalCountryList(ByVal strDealerCode As String) As System.Data.DataSet
            ' This has the same argument shape and flow as CountryList, and only the operation
            ' name differs. The service alone decides how the two lists differ, so nothing in this
            ' class distinguishes them.
            Dim results() As Object = Me.Invoke("OperationalCountryList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperationalCountryListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as the token, which leaves concurrent OperationalCountryList
            ' replies indistinguishable by UserState.
            Me.OperationalCountryListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperationalCountryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' This callback field is separate from CountryList's. Completions of the two
            ' operations therefore reach different handlers and raise different events, even when
            ' both are pending on one instance.
            If (Me.OperationalCountryListOperationCompleted Is Nothing) Then
                Me.OperationalCountryListOperationCompleted = AddressOf Me.OnOperationalCountryListOperationCompleted
            End If
            ' The operation name passed here must match the one in the synchronous function,
            ' because both calls find the same method metadata through it.
            Me.InvokeAsync("OperationalCountryList", New Object() {strDealerCode}, Me.OperationalCountryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnOperationalCountryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.OperationalCountryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only OperationalCountryListCompleted is raised, so a subscriber to
                ' CountryListCompleted is never told about this operation.
                RaiseEvent OperationalCountryListCompleted(Me, New OperationalCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountrySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CountrySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized into the request body as XML, schema and rows together, so a
            ' large DataSet makes a large request. Because the parameter is ByVal and not returned
            ' by the service, nothing the server does is written back into dsChanges.
            Dim results() As Object = Me.Invoke("CountrySave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a new object built from the response, not dsChanges itself.
            ' Code that keeps a reference to dsChanges still sees the caller's own copy and must
            ' switch to the returned one to see the server's result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Keeps the two-argument order of the synchronous call, with Nothing appended as
            ' userState.
            Me.CountrySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the CountrySave completion handler on the first asynchronous save and
            ' then keeps it for the lifetime of this instance.
            If (Me.CountrySaveOperationCompleted Is Nothing) Then
                Me.CountrySaveOperationCompleted = AddressOf Me.OnCountrySaveOperationCompleted
            End If
            ' The array holds a reference to the caller's dsChanges, so the caller should leave it
            ' unchanged while the save is pending.
            Me.InvokeAsync("CountrySave", New Object() {dsChanges, strDealerCode}, Me.CountrySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCountrySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CountrySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure on the server reaches the handler only through Error. A handler that
                ' ignores Error and reads the result may find nothing to read.
                RaiseEvent CountrySaveCompleted(Me, New CountrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectedCountry", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectedCountry(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' CountryID is boxed into the Object array. Swapping the positions of CountryID and
            ' strDealerCode here would still compile but fail at runtime, because Invoke pairs
            ' values with the signature by position.
            Dim results() As Object = Me.Invoke("SelectedCountry", New Object() {CountryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectedCountryAsync(ByVal CountryID As Integer, ByVal strDealerCode As String)
            ' Forwards both arguments in signature order and adds Nothing as the userState token.
            Me.SelectedCountryAsync(CountryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectedCountryAsync(ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SelectedCountryOperationCompleted Is Nothing) Then
                Me.SelectedCountryOperationCompleted = AddressOf Me.OnSelectedCountryOperationCompleted
            End If
            ' The boxed Integer is captured when the array is built, so later changes to the
            ' caller's variable do not affect the request already started.
            Me.InvokeAsync("SelectedCountry", New Object() {CountryID, strDealerCode}, Me.SelectedCountryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectedCountryOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelectedCountryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the caller's userState. A handler can pass it back to
                ' learn which CountryID a given reply belongs to, provided the caller put that
                ' information in the token.
                RaiseEvent SelectedCountryCompleted(Me, New SelectedCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountryListForName", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CountryListForName(ByVal Name As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Name is sent exactly as given, with no trimming or case change. How an empty string
            ' or Nothing is matched is decided by the service, not by this method.
            Dim results() As Object = Me.Invoke("CountryListForName", New Object() {Name, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CountryListForNameAsync(ByVal Name As String, ByVal strDealerCode As String)
            ' Like the other short overloads, this supplies Nothing for userState so the caller
            ' needs no token.
            Me.CountryListForNameAsync(Name, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CountryListForNameAsync(ByVal Name As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CountryListForNameOperationCompleted Is Nothing) Then
                Me.CountryListForNameOperationCompleted = AddressOf Me.OnCountryListForNameOperationCompleted
            End If
            ' Name comes before strDealerCode here, matching the function signature that Invoke
            ' checks the array against.
            Me.InvokeAsync("CountryListForName", New Object() {Name, strDealerCode}, Me.CountryListForNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnCountryListForNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.CountryListForNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' CountryListForNameCompleted is raised only when a handler is attached at the
                ' moment the reply arrives. A handler added after completion misses it.
                RaiseEvent CountryListForNameCompleted(Me, New CountryListForNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadData(ByVal sConnectionString As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both strings go into the request as ordinary wrapped parameters, in signature order.
            Dim results() As Object = Me.Invoke("LoadData", New Object() {sConnectionString, strDealerCode})
            ' As with the other list calls, a Nothing reply passes through the cast and reaches
            ' the caller as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadDataAsync(ByVal sConnectionString As String, ByVal strDealerCode As String)
            ' Forwards both strings and Nothing as userState to the three-argument overload.
            Me.LoadDataAsync(sConnectionString, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadDataAsync(ByVal sConnectionString As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LoadDataOperationCompleted Is Nothing) Then
                Me.LoadDataOperationCompleted = AddressOf Me.OnLoadDataOperationCompleted
            End If
            ' The LoadData callback field is reused on later calls, so many LoadData requests can
            ' be pending and all complete through the same handler.
            Me.InvokeAsync("LoadData", New Object() {sConnectionString, strDealerCode}, Me.LoadDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result reaches subscribers only through LoadDataCompletedEventArgs and is
                ' never returned directly to the code that started the call.
                RaiseEvent LoadDataCompleted(Me, New LoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListNotifications(ByVal intSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' intSiteID is boxed as an Integer and sent first, with the dealer code second, as the
            ' signature orders them.
            Dim results() As Object = Me.Invoke("ListNotifications", New Object() {intSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListNotificationsAsync(ByVal intSiteID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, as the other short overloads do.
            Me.ListNotificationsAsync(intSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListNotificationsAsync(ByVal intSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListNotificationsOperationCompleted Is Nothing) Then
                Me.ListNotificationsOperationCompleted = AddressOf Me.OnListNotificationsOperationCompleted
            End If
            ' Starts the request without blocking and returns at once. The ListNotifications
            ' result arrives later through ListNotificationsCompleted.
            Me.InvokeAsync("ListNotifications", New Object() {intSiteID, strDealerCode}, Me.ListNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnListNotificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the same Error and Cancelled fields as every other
                ' operation here, so failed notification lookups must be detected through them.
                RaiseEvent ListNotificationsCompleted(Me, New ListNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VATRuleWithRateList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VATRuleWithRateList(ByVal strDealerCode As String) As System.Data.DataSet
            ' VATRuleWithRateList and VATRuleList take the same single dealer-code argument. Only
            ' the operation name decides which server method answers.
            Dim results() As Object = Me.Invoke("VATRuleWithRateList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VATRuleWithRateListAsync(ByVal strDealerCode As String)
            Me.VATRuleWithRateListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VATRuleWithRateListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VATRuleWithRateListOperationCompleted Is Nothing) Then
                Me.VATRuleWithRateListOperationCompleted = AddressOf Me.OnVATRuleWithRateListOperationCompleted
            End If
            ' Uses the VATRuleWithRateList callback field, so its completions never raise
            ' VATRuleListCompleted.
            Me.InvokeAsync("VATRuleWithRateList", New Object() {strDealerCode}, Me.VATRuleWithRateListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVATRuleWithRateListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VATRuleWithRateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VATRuleWithRateListCompleted(Me, New VATRuleWithRateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VATRuleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VATRuleList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The synchronous call blocks like the others. Errors surface as exceptions here but
            ' as the Error field in the asynchronous form.
            Dim results() As Object = Me.Invoke("VATRuleList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VATRuleListAsync(ByVal strDealerCode As String)
            Me.VATRuleListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VATRuleListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VATRuleListOperationCompleted Is Nothing) Then
                Me.VATRuleListOperationCompleted = AddressOf Me.OnVATRuleListOperationCompleted
            End If
            ' The operation string must stay "VATRuleList" even though a longer operation name
            ' beginning with the same words exists, because Invoke matches the whole name.
            Me.InvokeAsync("VATRuleList", New Object() {strDealerCode}, Me.VATRuleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVATRuleListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VATRuleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VATRuleListCompleted(Me, New VATRuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveVATRule", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveVATRule(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' The request is built the same way as for the other save operations: dsChanges first,
            ' then the dealer code.
            Dim results() As Object = Me.Invoke("SaveVATRule", New Object() {dsChanges, strDealerCode})
            ' Unlike every other operation here, the first reply value is returned as a plain
            ' Object with no cast. Callers get whatever the deserializer produced for the return
            ' element and must check its type before using it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveVATRuleAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so SaveVATRuleCompleted cannot tell concurrent
            ' saves apart by token.
            Me.SaveVATRuleAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveVATRuleAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveVATRuleOperationCompleted Is Nothing) Then
                Me.SaveVATRuleOperationCompleted = AddressOf Me.OnSaveVATRuleOperationCompleted
            End If
            ' The dsChanges reference goes into the array without a copy being made here.
            Me.InvokeAsync("SaveVATRule", New Object() {dsChanges, strDealerCode}, Me.SaveVATRuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveVATRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveVATRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Whatever Object the save returned is carried inside Results into
                ' SaveVATRuleCompletedEventArgs, and any cast to a concrete type is left to the
                ' handler.
                RaiseEvent SaveVATRuleCompleted(Me, New SaveVATRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VATRuleProductTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VATRuleProductTypeList(ByVal iWithAll As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iWithAll is sent as an Integer exactly as given. This class applies no range check,
            ' so a value the service rejects surfaces as a SoapException from Invoke.
            Dim results() As Object = Me.Invoke("VATRuleProductTypeList", New Object() {iWithAll, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VATRuleProductTypeListAsync(ByVal iWithAll As Integer, ByVal strDealerCode As String)
            ' Forwards iWithAll and the dealer code unchanged, adding Nothing as userState.
            Me.VATRuleProductTypeListAsync(iWithAll, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VATRuleProductTypeListAsync(ByVal iWithAll As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.VATRuleProductTypeListOperationCompleted Is Nothing) Then
                Me.VATRuleProductTypeListOperationCompleted = AddressOf Me.OnVATRuleProductTypeListOperationCompleted
            End If
            ' Each operation keeps its own callback field. This one affects only
            ' VATRuleProductTypeList completions.
            Me.InvokeAsync("VATRuleProductTypeList", New Object() {iWithAll, strDealerCode}, Me.VATRuleProductTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnVATRuleProductTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.VATRuleProductTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VATRuleProductTypeListCompleted(Me, New VATRuleProductTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaxGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxGroupList(ByVal iTaxGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iTaxGroupID is passed through without validation, and how a zero or negative ID is
            ' treated is decided by the service.
            Dim results() As Object = Me.Invoke("TaxGroupList", New Object() {iTaxGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaxGroupListAsync(ByVal iTaxGroupID As Integer, ByVal strDealerCode As String)
            Me.TaxGroupListAsync(iTaxGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaxGroupListAsync(ByVal iTaxGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TaxGroupListOperationCompleted Is Nothing) Then
                Me.TaxGroupListOperationCompleted = AddressOf Me.OnTaxGroupListOperationCompleted
            End If
            ' The argument order iTaxGroupID then strDealerCode must match the synchronous
            ' signature for InvokeAsync to serialize the request correctly.
            Me.InvokeAsync("TaxGroupList", New Object() {iTaxGroupID, strDealerCode}, Me.TaxGroupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaxGroupListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaxGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TaxGroupListCompleted with the base class's four completion values,
                ' including the caller's userState.
                RaiseEvent TaxGroupListCompleted(Me, New TaxGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaxGroupListForDealer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxGroupListForDealer(ByVal strDealerCode As String) As System.Data.DataSet
            ' This is the only tax group query whose single argument is the dealer code, so it
            ' shares its request shape with the country and VAT list calls.
            Dim results() As Object = Me.Invoke("TaxGroupListForDealer", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaxGroupListForDealerAsync(ByVal strDealerCode As String)
            Me.TaxGroupListForDealerAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaxGroupListForDealerAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TaxGroupListForDealerOperationCompleted Is Nothing) Then
                Me.TaxGroupListForDealerOperationCompleted = AddressOf Me.OnTaxGroupListForDealerOperationCompleted
            End If
            ' Returns without waiting. TaxGroupListForDealerCompleted delivers the DataSet later,
            ' and it is raised only when a handler is attached.
            Me.InvokeAsync("TaxGroupListForDealer", New Object() {strDealerCode}, Me.TaxGroupListForDealerOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaxGroupListForDealerOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaxGroupListForDealerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TaxGroupListForDealerCompleted(Me, New TaxGroupListForDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaxGroupSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' As with CountrySave, the saved result comes back as a new DataSet, and dsChanges is
            ' not updated by the call.
            Dim results() As Object = Me.Invoke("TaxGroupSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaxGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.TaxGroupSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaxGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TaxGroupSaveOperationCompleted Is Nothing) Then
                Me.TaxGroupSaveOperationCompleted = AddressOf Me.OnTaxGroupSaveOperationCompleted
            End If
            ' The pending request holds the caller's dsChanges through the argument array until it
            ' completes.
            Me.InvokeAsync("TaxGroupSave", New Object() {dsChanges, strDealerCode}, Me.TaxGroupSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaxGroupSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaxGroupSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed tax group save shows up only in the Error field of
                ' TaxGroupSaveCompletedEventArgs. Handlers must check it, because no exception
                ' reaches the code that started the save.
                RaiseEvent TaxGroupSaveCompleted(Me, New TaxGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaxGroupListByProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxGroupListByProduct(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three arguments go in the order product, country, dealer code. Invoke pairs them
            ' with the signature by position, so swapping the two Integers would still serialize
            ' but send each value under the other's name.
            Dim results() As Object = Me.Invoke("TaxGroupListByProduct", New Object() {iProductID, iCountryID, strDealerCode})
            ' A Nothing reply again reaches the caller as Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaxGroupListByProductAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String)
            ' Forwards all three arguments in signature order with Nothing as userState. The
            ' completion event for this call then carries no token to tell it apart from other
            ' pending TaxGroupListByProduct requests.
            Me.TaxGroupListByProductAsync(iProductID, iCountryID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
