' Client-side SOAP calls to the wsMain service for currency rate history, company departments and
' their functions, product category price rules, prepay connection history, dealer return
' searches, and department listing, search and save. Each operation uses the same pattern. A
' blocking function passes its arguments, in declared order, to the base class Invoke and casts
' the first element of the returned array. A short Async overload forwards to a longer one with
' Nothing as user state. The longer overload builds its completion delegate once, keeps it in a
' field, and hands it to InvokeAsync. That callback wraps the base completion arguments in an
' operation-specific event-args type and raises the matching Completed event.
Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for CurrencyLookUpList calls started through InvokeAsync. The base
        ''' class calls it once per call, when a response, an error or a cancellation is in.
        ''' </summary>
        Private Sub OnCurrencyLookUpListOperationCompleted(ByVal arg As Object)
            ' CurrencyLookUpListCompletedEvent is the backing field VB creates for the event.
            ' Nothing means no handler is attached, so the typed args object is not built at all.
            If (Not (Me.CurrencyLookUpListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why the
                ' cast from Object holds. Its Results array carries the return value, while Error
                ' and Cancelled report how the call ended.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values pass through unchanged. Handlers run through the synchronization
                ' context that was current when InvokeAsync started, so a UI caller receives the
                ' event on its own thread.
                RaiseEvent CurrencyLookUpListCompleted(Me, New CurrencyLookUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyRateHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyRateHistoryList(ByVal CurrencyID As Integer, <System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As System.Data.DataSet
            ' Invoke matches this array by position against the parameters of this method, so the
            ' order must follow the signature. DealerCode1 goes on the wire as a DealerCode
            ' element because of its XmlElement attribute. A SOAP fault or transport failure comes
            ' out of Invoke as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("CurrencyRateHistoryList", New Object() {CurrencyID, DealerCode1})
            ' results(0) holds the deserialized return value. If the service sends no DataSet, the
            ' cast passes Nothing on to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CurrencyRateHistoryListAsync(ByVal CurrencyID As Integer, ByVal DealerCode1 As String)
            ' Forwards with Nothing as user state. The base class only tracks non-Nothing states,
            ' so several calls started this way may be pending together.
            Me.CurrencyRateHistoryListAsync(CurrencyID, DealerCode1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CurrencyRateHistoryListAsync(ByVal CurrencyID As Integer, ByVal DealerCode1 As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused by every later async call of
            ' this operation. The check takes no lock, so two first calls racing on separate
            ' threads may each build one. Both delegates point at the same handler, so the later
            ' assignment simply replaces the earlier one.
            If (Me.CurrencyRateHistoryListOperationCompleted Is Nothing) Then
                Me.CurrencyRateHistoryListOperationCompleted = AddressOf Me.OnCurrencyRateHistoryListOperationCompleted
            End If
            ' InvokeAsync returns at once and does not throw for server errors; those arrive in
            ' the Completed event. A non-Nothing userState must differ from that of every call
            ' still pending on this proxy instance, or the base class rejects the call with an
            ' exception.
            Me.InvokeAsync("CurrencyRateHistoryList", New Object() {CurrencyID, DealerCode1}, Me.CurrencyRateHistoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a CurrencyRateHistoryList async call finishes. Handlers attached to
        ''' CurrencyRateHistoryListCompleted get the DataSet result, or the error or cancellation,
        ''' together with the caller's userState.
        ''' </summary>
        Private Sub OnCurrencyRateHistoryListOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the finished call is dropped silently, including any
            ' error it carried.
            If (Not (Me.CurrencyRateHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyRateHistoryListCompleted(Me, New CurrencyRateHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyDepartmentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyDepartmentList(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer) As System.Data.DataSet
            ' Unlike CurrencyRateHistoryList, this request puts the dealer code first. The wrapped
            ' request names its child elements after the parameters, so reordering this array
            ' would send values under the wrong element types.
            Dim results() As Object = Me.Invoke("CompanyDepartmentList", New Object() {strDealerCode, iCompanyDepartmentID})
            ' The cast is a plain reference conversion. If the response holds something other than
            ' a DataSet, it throws InvalidCastException here rather than inside Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyDepartmentListAsync(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer)
            ' Convenience overload. The call cannot be matched to a caller-supplied token when it
            ' completes, because the state is Nothing.
            Me.CompanyDepartmentListAsync(strDealerCode, iCompanyDepartmentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyDepartmentListAsync(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer, ByVal userState As Object)
            ' Lazily binds OnCompanyDepartmentListOperationCompleted. Every later
            ' CompanyDepartmentListAsync call reuses this delegate field.
            If (Me.CompanyDepartmentListOperationCompleted Is Nothing) Then
                Me.CompanyDepartmentListOperationCompleted = AddressOf Me.OnCompanyDepartmentListOperationCompleted
            End If
            ' The userState travels untouched to the completion event. It is how a caller with
            ' several CompanyDepartmentList calls in flight tells their results apart.
            Me.InvokeAsync("CompanyDepartmentList", New Object() {strDealerCode, iCompanyDepartmentID}, Me.CompanyDepartmentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyDepartmentListOperationCompleted(ByVal arg As Object)
            ' Skips building CompanyDepartmentListCompletedEventArgs when nothing listens.
            ' RaiseEvent would otherwise still allocate the args before finding no handlers.
            If (Not (Me.CompanyDepartmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanyDepartmentListCompleted(Me, New CompanyDepartmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductCategoryPriceRule", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductCategoryPriceRule(ByVal strDealerCode As String, ByVal iProductCategoryPriceRuleID As Integer) As System.Data.DataSet
            ' Sends the dealer code and rule ID in that order. The result is whatever DataSet the
            ' service serializes back, with its tables rebuilt from the response XML.
            Dim results() As Object = Me.Invoke("ListProductCategoryPriceRule", New Object() {strDealerCode, iProductCategoryPriceRuleID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListProductCategoryPriceRuleAsync(ByVal strDealerCode As String, ByVal iProductCategoryPriceRuleID As Integer)
            Me.ListProductCategoryPriceRuleAsync(strDealerCode, iProductCategoryPriceRuleID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListProductCategoryPriceRuleAsync(ByVal strDealerCode As String, ByVal iProductCategoryPriceRuleID As Integer, ByVal userState As Object)
            ' Same lazy delegate setup as the other operations. The field lets repeated
            ' ListProductCategoryPriceRuleAsync calls share one callback instead of allocating a
            ' new delegate each time.
            If (Me.ListProductCategoryPriceRuleOperationCompleted Is Nothing) Then
                Me.ListProductCategoryPriceRuleOperationCompleted = AddressOf Me.OnListProductCategoryPriceRuleOperationCompleted
            End If
            ' The operation name string must match the name of the proxy method carrying the SOAP
            ' attributes. Invoke and InvokeAsync look the operation up by that name, so renaming
            ' the function without the string breaks both paths.
            Me.InvokeAsync("ListProductCategoryPriceRule", New Object() {strDealerCode, iProductCategoryPriceRuleID}, Me.ListProductCategoryPriceRuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnListProductCategoryPriceRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListProductCategoryPriceRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState come straight from the base class. When
                ' Error is set, the args still arrive, and reading the typed result is left to the
                ' args class.
                RaiseEvent ListProductCategoryPriceRuleCompleted(Me, New ListProductCategoryPriceRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyDepartmentFunctionsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyDepartmentFunctionsList(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer, ByVal iCompanyDepartmentFunctionID As Integer) As System.Data.DataSet
            ' Three values go out: the dealer code, then the department ID, then the function ID.
            ' Both IDs are Integer, so swapping them would compile and serialize without complaint
            ' while querying the wrong record. Keep this order in step with the signature.
            Dim results() As Object = Me.Invoke("CompanyDepartmentFunctionsList", New Object() {strDealerCode, iCompanyDepartmentID, iCompanyDepartmentFunctionID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyDepartmentFunctionsListAsync(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer, ByVal iCompanyDepartmentFunctionID As Integer)
            ' Forwards to the four-argument overload. Only the user state is defaulted; all three
            ' query values pass through as given.
            Me.CompanyDepartmentFunctionsListAsync(strDealerCode, iCompanyDepartmentID, iCompanyDepartmentFunctionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyDepartmentFunctionsListAsync(ByVal strDealerCode As String, ByVal iCompanyDepartmentID As Integer, ByVal iCompanyDepartmentFunctionID As Integer, ByVal userState As Object)
            If (Me.CompanyDepartmentFunctionsListOperationCompleted Is Nothing) Then
                Me.CompanyDepartmentFunctionsListOperationCompleted = AddressOf Me.OnCompanyDepartmentFunctionsListOperationCompleted
            End If
            ' The array built here must match the one in the blocking
            ' CompanyDepartmentFunctionsList exactly. Both paths serialize against the same method
            ' signature.
            Me.InvokeAsync("CompanyDepartmentFunctionsList", New Object() {strDealerCode, iCompanyDepartmentID, iCompanyDepartmentFunctionID}, Me.CompanyDepartmentFunctionsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyDepartmentFunctionsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompanyDepartmentFunctionsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context captured when the call started, or on a
                ' pool thread if none was current, such as in a console or service host.
                RaiseEvent CompanyDepartmentFunctionsListCompleted(Me, New CompanyDepartmentFunctionsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionHistory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionHistory(ByVal NetworkID As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' NetworkID and Status are both Integer. As in the department functions call, their
            ' order in the array is the only thing keeping them apart on the wire.
            Dim results() As Object = Me.Invoke("PrepayConnectionHistory", New Object() {NetworkID, Status, strDealerCode})
            ' Returns the history rows as a DataSet. An empty result set still arrives as a
            ' DataSet object if the service sends one, not as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionHistoryAsync(ByVal NetworkID As Integer, ByVal Status As Integer, ByVal strDealerCode As String)
            Me.PrepayConnectionHistoryAsync(NetworkID, Status, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionHistoryAsync(ByVal NetworkID As Integer, ByVal Status As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PrepayConnectionHistoryOperationCompleted Is Nothing) Then
                Me.PrepayConnectionHistoryOperationCompleted = AddressOf Me.OnPrepayConnectionHistoryOperationCompleted
            End If
            ' Starts the history request in the background. The proxy's Timeout and Url in effect
            ' at this moment apply to the call.
            Me.InvokeAsync("PrepayConnectionHistory", New Object() {NetworkID, Status, strDealerCode}, Me.PrepayConnectionHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrepayConnectionHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrepayConnectionHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' PrepayConnectionHistoryCompletedEventArgs receives the raw Results array. Its
                ' first element is the DataSet, as in the blocking version.
                RaiseEvent PrepayConnectionHistoryCompleted(Me, New PrepayConnectionHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionHistoryDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionHistoryDelete(ByVal PrepayConnectionFileID As Integer, ByVal strDealerCode As String) As Boolean
            ' Deletes by file ID under the given dealer code and reports the outcome as a Boolean.
            Dim results() As Object = Me.Invoke("PrepayConnectionHistoryDelete", New Object() {PrepayConnectionFileID, strDealerCode})
            ' CType turns a Nothing results(0) into False. A response without a value therefore
            ' reads the same as the service answering False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionHistoryDeleteAsync(ByVal PrepayConnectionFileID As Integer, ByVal strDealerCode As String)
            Me.PrepayConnectionHistoryDeleteAsync(PrepayConnectionFileID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionHistoryDeleteAsync(ByVal PrepayConnectionFileID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PrepayConnectionHistoryDeleteOperationCompleted Is Nothing) Then
                Me.PrepayConnectionHistoryDeleteOperationCompleted = AddressOf Me.OnPrepayConnectionHistoryDeleteOperationCompleted
            End If
            ' The Boolean outcome reaches handlers only through
            ' PrepayConnectionHistoryDeleteCompleted. Starting the delete async gives the caller
            ' nothing back directly.
            Me.InvokeAsync("PrepayConnectionHistoryDelete", New Object() {PrepayConnectionFileID, strDealerCode}, Me.PrepayConnectionHistoryDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrepayConnectionHistoryDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrepayConnectionHistoryDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If the call failed or was cancelled, Error or Cancelled is set, and handlers
                ' should check them before trusting a True or False result.
                RaiseEvent PrepayConnectionHistoryDeleteCompleted(Me, New PrepayConnectionHistoryDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GroupCompanyDepartmentFunctionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GroupCompanyDepartmentFunctionList(ByVal iGroupCompanyDepartmentFunction As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Here the group function ID comes before the dealer code, the reverse of
            ' CompanyDepartmentFunctionsList. Each request follows its own signature order.
            Dim results() As Object = Me.Invoke("GroupCompanyDepartmentFunctionList", New Object() {iGroupCompanyDepartmentFunction, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GroupCompanyDepartmentFunctionListAsync(ByVal iGroupCompanyDepartmentFunction As Integer, ByVal strDealerCode As String)
            Me.GroupCompanyDepartmentFunctionListAsync(iGroupCompanyDepartmentFunction, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GroupCompanyDepartmentFunctionListAsync(ByVal iGroupCompanyDepartmentFunction As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GroupCompanyDepartmentFunctionListOperationCompleted Is Nothing) Then
                Me.GroupCompanyDepartmentFunctionListOperationCompleted = AddressOf Me.OnGroupCompanyDepartmentFunctionListOperationCompleted
            End If
            ' Queues the group function lookup. The same callback delegate is reused on every call
            ' after the first.
            Me.InvokeAsync("GroupCompanyDepartmentFunctionList", New Object() {iGroupCompanyDepartmentFunction, strDealerCode}, Me.GroupCompanyDepartmentFunctionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGroupCompanyDepartmentFunctionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GroupCompanyDepartmentFunctionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GroupCompanyDepartmentFunctionListCompleted(Me, New GroupCompanyDepartmentFunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSearchForOpen", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnSearchForOpen(ByVal Reference As String, ByVal Dealer As String, ByVal RANumber As String, ByVal TrackableNo As String, ByVal fromAuthorizationIssuedDate As Date, ByVal toAuthorizationIssuedDate As Date, ByVal CallingFrom As Integer, ByVal Product As String, ByVal StatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten values in signature order. The two Date bounds are value types, so they are
            ' always sent; a caller passing Nothing sends Date's default value instead of leaving
            ' the element out.
            Dim results() As Object = Me.Invoke("DealerReturnSearchForOpen", New Object() {Reference, Dealer, RANumber, TrackableNo, fromAuthorizationIssuedDate, toAuthorizationIssuedDate, CallingFrom, Product, StatusID, strDealerCode})
            ' Returns the matching returns as a DataSet. How CallingFrom and StatusID filter them
            ' is decided by the service, not here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSearchForOpenAsync(ByVal Reference As String, ByVal Dealer As String, ByVal RANumber As String, ByVal TrackableNo As String, ByVal fromAuthorizationIssuedDate As Date, ByVal toAuthorizationIssuedDate As Date, ByVal CallingFrom As Integer, ByVal Product As String, ByVal StatusID As Integer, ByVal strDealerCode As String)
            ' Forwards all ten search values unchanged with Nothing as user state. No default is
            ' filled in for any filter.
            Me.DealerReturnSearchForOpenAsync(Reference, Dealer, RANumber, TrackableNo, fromAuthorizationIssuedDate, toAuthorizationIssuedDate, CallingFrom, Product, StatusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSearchForOpenAsync(ByVal Reference As String, ByVal Dealer As String, ByVal RANumber As String, ByVal TrackableNo As String, ByVal fromAuthorizationIssuedDate As Date, ByVal toAuthorizationIssuedDate As Date, ByVal CallingFrom As Integer, ByVal Product As String, ByVal StatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerReturnSearchForOpenOperationCompleted Is Nothing) Then
                Me.DealerReturnSearchForOpenOperationCompleted = AddressOf Me.OnDealerReturnSearchForOpenOperationCompleted
            End If
            ' Uses the same ten-element array as the blocking search, so any new filter parameter
            ' must be added in the same position in both arrays.
            Me.InvokeAsync("DealerReturnSearchForOpen", New Object() {Reference, Dealer, RANumber, TrackableNo, fromAuthorizationIssuedDate, toAuthorizationIssuedDate, CallingFrom, Product, StatusID, strDealerCode}, Me.DealerReturnSearchForOpenOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerReturnSearchForOpenOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnSearchForOpenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers of DealerReturnSearchForOpenCompleted get the search DataSet only after
                ' the whole response has been read and deserialized.
                RaiseEvent DealerReturnSearchForOpenCompleted(Me, New DealerReturnSearchForOpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethod(MessageName:="DepartmentList1")>  _
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentList", RequestElementName:="DepartmentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DepartmentListResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepartmentList(ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DepartmentListResult")> System.Data.DataSet
            ' DepartmentList is overloaded in .NET, so Invoke gets the MessageName DepartmentList1
            ' from the WebMethod attribute to pick this overload's mapping. On the wire the
            ' request element is still DepartmentList and the result element is
            ' DepartmentListResult.
            Dim results() As Object = Me.Invoke("DepartmentList1", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentList1Async(ByVal strDealerCode As String)
            ' The async pair takes the message name. DepartmentList1Async therefore belongs to the
            ' one-argument DepartmentList and raises DepartmentList1Completed.
            Me.DepartmentList1Async(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentList1Async(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DepartmentList1OperationCompleted Is Nothing) Then
                Me.DepartmentList1OperationCompleted = AddressOf Me.OnDepartmentList1OperationCompleted
            End If
            ' Passing "DepartmentList1" rather than "DepartmentList" is what ties this async call
            ' to the one-argument overload's SOAP action and elements.
            Me.InvokeAsync("DepartmentList1", New Object() {strDealerCode}, Me.DepartmentList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnDepartmentList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.DepartmentList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DepartmentList1Completed(Me, New DepartmentList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentListTangible", RequestElementName:="DepartmentListTangible", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DepartmentListTangibleResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethod(MessageName:="DepartmentList2")>  _
        Public Function DepartmentList(ByVal bIntangible As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DepartmentListTangibleResult")> System.Data.DataSet
            ' The .NET name is shared, but the SOAP action and request element are
            ' DepartmentListTangible, so this overload reaches a different service operation than
            ' the one-argument form. DepartmentList2 is the MessageName Invoke uses to find that
            ' mapping.
            Dim results() As Object = Me.Invoke("DepartmentList2", New Object() {bIntangible, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentList2Async(ByVal bIntangible As Boolean, ByVal strDealerCode As String)
            ' DepartmentList2Async is the async side of DepartmentList(Boolean, String). Its
            ' completion arrives through DepartmentList2Completed, not DepartmentList1Completed.
            Me.DepartmentList2Async(bIntangible, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentList2Async(ByVal bIntangible As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DepartmentList2OperationCompleted Is Nothing) Then
                Me.DepartmentList2OperationCompleted = AddressOf Me.OnDepartmentList2OperationCompleted
            End If
            ' bIntangible is sent first as a Boolean element, ahead of the dealer code, matching
            ' the DepartmentListTangible signature.
            Me.InvokeAsync("DepartmentList2", New Object() {bIntangible, strDealerCode}, Me.DepartmentList2OperationCompleted, userState)
        End Sub
        
        Private Sub OnDepartmentList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.DepartmentList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DepartmentList2Completed(Me, New DepartmentList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepartmentSearch(ByVal intDepartmentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Looks up one department by ID under the dealer code. The answer comes back as a
            ' DataSet rather than a single typed record.
            Dim results() As Object = Me.Invoke("DepartmentSearch", New Object() {intDepartmentID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentSearchAsync(ByVal intDepartmentID As Integer, ByVal strDealerCode As String)
            Me.DepartmentSearchAsync(intDepartmentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentSearchAsync(ByVal intDepartmentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DepartmentSearchOperationCompleted Is Nothing) Then
                Me.DepartmentSearchOperationCompleted = AddressOf Me.OnDepartmentSearchOperationCompleted
            End If
            ' Starts the department search without blocking. Failures surface only through
            ' DepartmentSearchCompleted, so a caller with no handler attached never sees them.
            Me.InvokeAsync("DepartmentSearch", New Object() {intDepartmentID, strDealerCode}, Me.DepartmentSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnDepartmentSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.DepartmentSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DepartmentSearchCompleted(Me, New DepartmentSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepartmentSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized whole into the request XML, so its size drives the message
            ' size. The DataSet returned is a new object deserialized from the response; the call
            ' does not update dsChanges itself.
            Dim results() As Object = Me.Invoke("DepartmentSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DepartmentSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the save callback once per proxy instance, as for every other operation here.
            If (Me.DepartmentSaveOperationCompleted Is Nothing) Then
                Me.DepartmentSaveOperationCompleted = AddressOf Me.OnDepartmentSaveOperationCompleted
            End If
            ' The save runs in the background with the same DataSet reference. Changing dsChanges
            ' before serialization has finished can alter what is sent.
            Me.InvokeAsync("DepartmentSave", New Object() {dsChanges, strDealerCode}, Me.DepartmentSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDepartmentSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DepartmentSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' DepartmentSaveCompletedEventArgs carries the service's returned DataSet, or the
                ' error if the save failed.
                RaiseEvent DepartmentSaveCompleted(Me, New DepartmentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
