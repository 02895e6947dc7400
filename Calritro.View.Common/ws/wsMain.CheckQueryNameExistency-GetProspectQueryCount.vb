Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes a BuiltQueryListByCampaignId call. The base class passes
        ''' the InvokeCompletedEventArgs boxed as Object, so it has to be cast back before its parts
        ''' can be used.
        ''' </summary>
        Private Sub OnBuiltQueryListByCampaignIdOperationCompleted(ByVal arg As Object)
            ' BuiltQueryListByCampaignIdCompletedEvent is the hidden delegate field that VB
            ' creates for the BuiltQueryListByCampaignIdCompleted event. If it is Nothing, no
            ' handler is subscribed, so the result, including any error, is dropped without a
            ' trace.
            If (Not (Me.BuiltQueryListByCampaignIdCompletedEvent) Is Nothing) Then
                ' The cast must go to InvokeCompletedEventArgs, because Results, Error, Cancelled
                ' and UserState are read from that type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are copied into the typed event args in the same order the
                ' constructor takes them. Only those args decide how the raw Results array is
                ' turned into a typed result.
                RaiseEvent BuiltQueryListByCampaignIdCompleted(Me, New BuiltQueryListByCampaignIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI goes out as the SOAPAction header. Literal use with Wrapped style puts
        ''' the parameters inside one element named after the operation, in the request namespace.
        ''' Changing any of these values breaks the match with the service contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckQueryNameExistency", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckQueryNameExistency(ByVal strQueryName As String, ByVal strDealerCode As String) As Boolean
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' match the method name. It also serializes the array by position, so the name goes
            ' first and the dealer code second. The call blocks until the reply arrives, and a
            ' SOAP fault is thrown as an exception.
            Dim results() As Object = Me.Invoke("CheckQueryNameExistency", New Object() {strQueryName, strDealerCode})
            ' Element 0 of the reply holds the return value. Under VB conversion rules, a Nothing
            ' there becomes False, so a missing value reads the same as "does not exist".
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes no user state, so the completion event arrives with UserState set
        ''' to Nothing, and the base CancelAsync cannot pick out this call.
        ''' </summary>
        Public Overloads Sub CheckQueryNameExistencyAsync(ByVal strQueryName As String, ByVal strDealerCode As String)
            ' It forwards to the three-argument overload, which holds all the setup logic, so both
            ' entry points behave the same.
            Me.CheckQueryNameExistencyAsync(strQueryName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState travels untouched to the completion event args. Callers can use it to
        ''' match overlapping calls to their replies, or pass it to the base CancelAsync.
        ''' </summary>
        Public Overloads Sub CheckQueryNameExistencyAsync(ByVal strQueryName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created lazily on the first async call and stored in a
            ' field, so every later call reuses the same instance.
            If (Me.CheckQueryNameExistencyOperationCompleted Is Nothing) Then
                ' It points at OnCheckQueryNameExistencyOperationCompleted. That method is the
                ' only link between the base class callback and the public
                ' CheckQueryNameExistencyCompleted event.
                Me.CheckQueryNameExistencyOperationCompleted = AddressOf Me.OnCheckQueryNameExistencyOperationCompleted
            End If
            ' This returns at once. The request runs in the background, and the callback runs when
            ' it succeeds, fails or is cancelled. Errors are not thrown here; they arrive in the
            ' event args' Error property.
            Me.InvokeAsync("CheckQueryNameExistency", New Object() {strQueryName, strDealerCode}, Me.CheckQueryNameExistencyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for CheckQueryNameExistency. It repeats the
        ''' cast-and-raise pattern of the other callbacks in this class.
        ''' </summary>
        Private Sub OnCheckQueryNameExistencyOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to CheckQueryNameExistencyCompleted, a Boolean answer or a
            ' fault from the async call is discarded.
            If (Not (Me.CheckQueryNameExistencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on raw. Its element 0 holds the Boolean only when Error is
                ' Nothing and Cancelled is False.
                RaiseEvent CheckQueryNameExistencyCompleted(Me, New CheckQueryNameExistencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps SaveBuiltQuery to its SOAP action and namespaces. The DataSet argument is
        ''' serialized as XML inside the wrapped request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveBuiltQuery", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveBuiltQuery(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DataSet is serialized into the request, so a large DataSet means a large
            ' message. The string "SaveBuiltQuery" must stay equal to the method name for Invoke
            ' to find the metadata.
            Dim results() As Object = Me.Invoke("SaveBuiltQuery", New Object() {dsSource, strDealerCode})
            ' The reply comes back as a new DataSet deserialized from XML, not as the dsSource
            ' object that was passed in. A Nothing reply stays Nothing, and any other type raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the next overload, with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaveBuiltQueryAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveBuiltQueryAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both the DataSet and the dealer code are captured in the argument array at call time,
        ''' and the request is serialized in the background.
        ''' </summary>
        Public Overloads Sub SaveBuiltQueryAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached so that repeated SaveBuiltQuery calls share one callback
            ' instance.
            If (Me.SaveBuiltQueryOperationCompleted Is Nothing) Then
                Me.SaveBuiltQueryOperationCompleted = AddressOf Me.OnSaveBuiltQueryOperationCompleted
            End If
            ' This starts the save asynchronously. The saved DataSet reaches callers only through
            ' the SaveBuiltQueryCompleted event.
            Me.InvokeAsync("SaveBuiltQuery", New Object() {dsSource, strDealerCode}, Me.SaveBuiltQueryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This forwards completion of an async SaveBuiltQuery to subscribers of
        ''' SaveBuiltQueryCompleted.
        ''' </summary>
        Private Sub OnSaveBuiltQueryOperationCompleted(ByVal arg As Object)
            ' If there are no subscribers, the outcome of the save, even a failure, is not
            ' reported anywhere.
            If (Not (Me.SaveBuiltQueryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results, Error, Cancelled and UserState, so a handler
                ' should check Error before it reads the DataSet.
                RaiseEvent SaveBuiltQueryCompleted(Me, New SaveBuiltQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps CountQueryResult onto the service. The first parameter is a plain string and
        ''' is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountQueryResult", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CountQueryResult(ByVal strSql As String, ByVal strDealerCode As String) As Integer
            ' The two strings are sent in order, query text first and dealer code second. Nothing
            ' is checked or changed on the client side.
            Dim results() As Object = Me.Invoke("CountQueryResult", New Object() {strSql, strDealerCode})
            ' Element 0 is turned into an Integer. Under VB rules a Nothing gives 0, so an empty
            ' reply cannot be told apart from a real count of 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This overload fills in Nothing for the user state and delegates to the full overload.
        ''' </summary>
        Public Overloads Sub CountQueryResultAsync(ByVal strSql As String, ByVal strDealerCode As String)
            Me.CountQueryResultAsync(strSql, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async entry for CountQueryResult. Its userState is echoed back in
        ''' CountQueryResultCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub CountQueryResultAsync(ByVal strSql As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is filled on first use and kept for the life of this proxy
            ' instance.
            If (Me.CountQueryResultOperationCompleted Is Nothing) Then
                Me.CountQueryResultOperationCompleted = AddressOf Me.OnCountQueryResultOperationCompleted
            End If
            ' The call is queued in the background, and OnCountQueryResultOperationCompleted runs
            ' when it finishes.
            Me.InvokeAsync("CountQueryResult", New Object() {strSql, strDealerCode}, Me.CountQueryResultOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion path for the count converts the untyped callback argument into the typed
        ''' CountQueryResultCompleted event.
        ''' </summary>
        Private Sub OnCountQueryResultOperationCompleted(ByVal arg As Object)
            ' Handlers attach to CountQueryResultCompleted, and this check reads that event's
            ' hidden backing field.
            If (Not (Me.CountQueryResultCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CountQueryResultCompleted(Me, New CountQueryResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps BuiltQueryConfigurationList onto the service. It is the only call here that
        ''' takes a built-query id with the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuiltQueryConfigurationList(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Integer id is boxed into the argument array. For example, id 12 with dealer code
            ' "D1" goes out as {12, "D1"} in that order.
            Dim results() As Object = Me.Invoke("BuiltQueryConfigurationList", New Object() {intBuiltQueryId, strDealerCode})
            ' A Nothing reply passes through the cast unchanged, so callers have to test for
            ' Nothing before they use the tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards with a Nothing user state, so concurrent calls through this overload
        ''' cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub BuiltQueryConfigurationListAsync(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String)
            Me.BuiltQueryConfigurationListAsync(intBuiltQueryId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for BuiltQueryConfigurationList.
        ''' </summary>
        Public Overloads Sub BuiltQueryConfigurationListAsync(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and then reused for every later call.
            If (Me.BuiltQueryConfigurationListOperationCompleted Is Nothing) Then
                Me.BuiltQueryConfigurationListOperationCompleted = AddressOf Me.OnBuiltQueryConfigurationListOperationCompleted
            End If
            ' This returns at once. The configuration DataSet arrives later through
            ' BuiltQueryConfigurationListCompleted.
            Me.InvokeAsync("BuiltQueryConfigurationList", New Object() {intBuiltQueryId, strDealerCode}, Me.BuiltQueryConfigurationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This turns the base class completion into the typed BuiltQueryConfigurationListCompleted
        ''' event.
        ''' </summary>
        Private Sub OnBuiltQueryConfigurationListOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is dropped.
            If (Not (Me.BuiltQueryConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuiltQueryConfigurationListCompleted(Me, New BuiltQueryConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps SaveBuiltQueryConfiguration onto the service and uses the same wrapped literal
        ''' layout as SaveBuiltQuery.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveBuiltQueryConfiguration", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveBuiltQueryConfiguration(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet goes first and the dealer code second, matching the parameter order of
            ' this method's signature.
            Dim results() As Object = Me.Invoke("SaveBuiltQueryConfiguration", New Object() {dsSource, strDealerCode})
            ' The DataSet that is returned is built from the reply and is a separate object from
            ' dsSource.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload has no user state and forwards to the full overload.
        ''' </summary>
        Public Overloads Sub SaveBuiltQueryConfigurationAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveBuiltQueryConfigurationAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload. The DataSet reference goes into the argument array, so
        ''' changing dsSource before the request has been sent could change what gets sent.
        ''' </summary>
        Public Overloads Sub SaveBuiltQueryConfigurationAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is initialized lazily.
            If (Me.SaveBuiltQueryConfigurationOperationCompleted Is Nothing) Then
                Me.SaveBuiltQueryConfigurationOperationCompleted = AddressOf Me.OnSaveBuiltQueryConfigurationOperationCompleted
            End If
            ' The call starts in the background, and completion is reported through
            ' OnSaveBuiltQueryConfigurationOperationCompleted.
            Me.InvokeAsync("SaveBuiltQueryConfiguration", New Object() {dsSource, strDealerCode}, Me.SaveBuiltQueryConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for SaveBuiltQueryConfiguration.
        ''' </summary>
        Private Sub OnSaveBuiltQueryConfigurationOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.SaveBuiltQueryConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveBuiltQueryConfigurationCompleted(Me, New SaveBuiltQueryConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps BaseQueryList onto the service. It is the first call in this group with three
        ''' parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BaseQueryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BaseQueryList(ByVal intQueryTypeId As Integer, ByVal intBaseQueryId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is the query type id, then the base query id, then the dealer code. For
            ' example, (2, 5, "D1") becomes {2, 5, "D1"}, and swapping the two ids would not be
            ' caught because both are Integer.
            Dim results() As Object = Me.Invoke("BaseQueryList", New Object() {intQueryTypeId, intBaseQueryId, strDealerCode})
            ' Element 0 is cast to DataSet, and any value that is not a DataSet raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This delegates with a Nothing user state.
        ''' </summary>
        Public Overloads Sub BaseQueryListAsync(ByVal intQueryTypeId As Integer, ByVal intBaseQueryId As Integer, ByVal strDealerCode As String)
            Me.BaseQueryListAsync(intQueryTypeId, intBaseQueryId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload. All three values are captured when the call is made.
        ''' </summary>
        Public Overloads Sub BaseQueryListAsync(ByVal intQueryTypeId As Integer, ByVal intBaseQueryId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached after first use.
            If (Me.BaseQueryListOperationCompleted Is Nothing) Then
                Me.BaseQueryListOperationCompleted = AddressOf Me.OnBaseQueryListOperationCompleted
            End If
            ' The argument array order must match the synchronous BaseQueryList signature, because
            ' the same method metadata is looked up by name.
            Me.InvokeAsync("BaseQueryList", New Object() {intQueryTypeId, intBaseQueryId, strDealerCode}, Me.BaseQueryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises BaseQueryListCompleted from the base class callback.
        ''' </summary>
        Private Sub OnBaseQueryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BaseQueryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed unchanged to the typed args, which are responsible for
                ' exposing the DataSet.
                RaiseEvent BaseQueryListCompleted(Me, New BaseQueryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps QueryFilterFieldList onto the service. It takes the most parameters in this
        ''' group, four in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/QueryFilterFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QueryFilterFieldList(ByVal intFilterSectionId As Integer, ByVal intQueryTypeID As Integer, ByVal intBaseQueryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three Integers are followed by the dealer code: the filter section id, then the
            ' query type id, then the base query id. For example, (3, 2, 5, "D1") is sent as {3,
            ' 2, 5, "D1"}.
            Dim results() As Object = Me.Invoke("QueryFilterFieldList", New Object() {intFilterSectionId, intQueryTypeID, intBaseQueryID, strDealerCode})
            ' This returns the deserialized DataSet, or Nothing if the reply had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards to the five-argument overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub QueryFilterFieldListAsync(ByVal intFilterSectionId As Integer, ByVal intQueryTypeID As Integer, ByVal intBaseQueryID As Integer, ByVal strDealerCode As String)
            Me.QueryFilterFieldListAsync(intFilterSectionId, intQueryTypeID, intBaseQueryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for QueryFilterFieldList.
        ''' </summary>
        Public Overloads Sub QueryFilterFieldListAsync(ByVal intFilterSectionId As Integer, ByVal intQueryTypeID As Integer, ByVal intBaseQueryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first async call only.
            If (Me.QueryFilterFieldListOperationCompleted Is Nothing) Then
                Me.QueryFilterFieldListOperationCompleted = AddressOf Me.OnQueryFilterFieldListOperationCompleted
            End If
            ' The four values are sent in the same positional order as in the synchronous method.
            Me.InvokeAsync("QueryFilterFieldList", New Object() {intFilterSectionId, intQueryTypeID, intBaseQueryID, strDealerCode}, Me.QueryFilterFieldListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for QueryFilterFieldList.
        ''' </summary>
        Private Sub OnQueryFilterFieldListOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the callback does nothing at all.
            If (Not (Me.QueryFilterFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QueryFilterFieldListCompleted(Me, New QueryFilterFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps ExecuteLookUpQuery onto the service. It is keyed by a filter field id, not by
        ''' query text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExecuteLookUpQuery", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteLookUpQuery(ByVal intQueryFilterFieldId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the id and the dealer code are sent, and the query to run is chosen on the
            ' service side.
            Dim results() As Object = Me.Invoke("ExecuteLookUpQuery", New Object() {intQueryFilterFieldId, strDealerCode})
            ' The reply element is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This delegates with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ExecuteLookUpQueryAsync(ByVal intQueryFilterFieldId As Integer, ByVal strDealerCode As String)
            Me.ExecuteLookUpQueryAsync(intQueryFilterFieldId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for ExecuteLookUpQuery.
        ''' </summary>
        Public Overloads Sub ExecuteLookUpQueryAsync(ByVal intQueryFilterFieldId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached once it is created.
            If (Me.ExecuteLookUpQueryOperationCompleted Is Nothing) Then
                Me.ExecuteLookUpQueryOperationCompleted = AddressOf Me.OnExecuteLookUpQueryOperationCompleted
            End If
            ' This starts the lookup in the background and reports through
            ' ExecuteLookUpQueryCompleted.
            Me.InvokeAsync("ExecuteLookUpQuery", New Object() {intQueryFilterFieldId, strDealerCode}, Me.ExecuteLookUpQueryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for ExecuteLookUpQuery.
        ''' </summary>
        Private Sub OnExecuteLookUpQueryOperationCompleted(ByVal arg As Object)
            ' It is skipped when no handler is attached.
            If (Not (Me.ExecuteLookUpQueryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteLookUpQueryCompleted(Me, New ExecuteLookUpQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps ExecuteLookUpQueryString onto the service. Unlike ExecuteLookUpQuery, it takes
        ''' the query as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExecuteLookUpQueryString", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteLookUpQueryString(ByVal strQuery As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The string travels unchanged inside the SOAP body. XML serialization escapes
            ' characters such as "<" and "&" for transport.
            Dim results() As Object = Me.Invoke("ExecuteLookUpQueryString", New Object() {strQuery, strDealerCode})
            ' This returns the DataSet from element 0 of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload has no user state.
        ''' </summary>
        Public Overloads Sub ExecuteLookUpQueryStringAsync(ByVal strQuery As String, ByVal strDealerCode As String)
            Me.ExecuteLookUpQueryStringAsync(strQuery, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for ExecuteLookUpQueryString.
        ''' </summary>
        Public Overloads Sub ExecuteLookUpQueryStringAsync(ByVal strQuery As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is filled lazily and reused.
            If (Me.ExecuteLookUpQueryStringOperationCompleted Is Nothing) Then
                Me.ExecuteLookUpQueryStringOperationCompleted = AddressOf Me.OnExecuteLookUpQueryStringOperationCompleted
            End If
            ' The query string and dealer code are sent in the same order as in the synchronous
            ' method.
            Me.InvokeAsync("ExecuteLookUpQueryString", New Object() {strQuery, strDealerCode}, Me.ExecuteLookUpQueryStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for ExecuteLookUpQueryString.
        ''' </summary>
        Private Sub OnExecuteLookUpQueryStringOperationCompleted(ByVal arg As Object)
            ' A missing handler means the lookup result is thrown away.
            If (Not (Me.ExecuteLookUpQueryStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteLookUpQueryStringCompleted(Me, New ExecuteLookUpQueryStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps DataTypeOperatorListByFieldId onto the service. Its only key is a field id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataTypeOperatorListByFieldId", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataTypeOperatorListByFieldId(ByVal intFieldId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The field id goes first and the dealer code second.
            Dim results() As Object = Me.Invoke("DataTypeOperatorListByFieldId", New Object() {intFieldId, strDealerCode})
            ' The reply DataSet is cast and returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This delegates with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DataTypeOperatorListByFieldIdAsync(ByVal intFieldId As Integer, ByVal strDealerCode As String)
            Me.DataTypeOperatorListByFieldIdAsync(intFieldId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for DataTypeOperatorListByFieldId.
        ''' </summary>
        Public Overloads Sub DataTypeOperatorListByFieldIdAsync(ByVal intFieldId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first call.
            If (Me.DataTypeOperatorListByFieldIdOperationCompleted Is Nothing) Then
                Me.DataTypeOperatorListByFieldIdOperationCompleted = AddressOf Me.OnDataTypeOperatorListByFieldIdOperationCompleted
            End If
            ' The call starts in the background, and its completion comes through
            ' OnDataTypeOperatorListByFieldIdOperationCompleted.
            Me.InvokeAsync("DataTypeOperatorListByFieldId", New Object() {intFieldId, strDealerCode}, Me.DataTypeOperatorListByFieldIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for DataTypeOperatorListByFieldId.
        ''' </summary>
        Private Sub OnDataTypeOperatorListByFieldIdOperationCompleted(ByVal arg As Object)
            ' The event is raised only if something has subscribed.
            If (Not (Me.DataTypeOperatorListByFieldIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataTypeOperatorListByFieldIdCompleted(Me, New DataTypeOperatorListByFieldIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps QueryResultFieldList onto the service. The second parameter is a Short, so it
        ''' goes out as a 16-bit XML short.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/QueryResultFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QueryResultFieldList(ByVal intQueryTypeId As Integer, ByVal intResultType As Short, ByVal strDealerCode As String) As System.Data.DataSet
            ' Because intResultType is a Short, a caller holding an Integer must convert it first.
            ' For example, 40000 is outside the range -32768 to 32767 and overflows during that
            ' conversion, before any request is sent.
            Dim results() As Object = Me.Invoke("QueryResultFieldList", New Object() {intQueryTypeId, intResultType, strDealerCode})
            ' This returns the DataSet from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This delegates with a Nothing user state and keeps the Short type.
        ''' </summary>
        Public Overloads Sub QueryResultFieldListAsync(ByVal intQueryTypeId As Integer, ByVal intResultType As Short, ByVal strDealerCode As String)
            Me.QueryResultFieldListAsync(intQueryTypeId, intResultType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for QueryResultFieldList.
        ''' </summary>
        Public Overloads Sub QueryResultFieldListAsync(ByVal intQueryTypeId As Integer, ByVal intResultType As Short, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is cached after its first creation.
            If (Me.QueryResultFieldListOperationCompleted Is Nothing) Then
                Me.QueryResultFieldListOperationCompleted = AddressOf Me.OnQueryResultFieldListOperationCompleted
            End If
            ' The three values are sent in declaration order: the type id, the Short result type,
            ' then the dealer code.
            Me.InvokeAsync("QueryResultFieldList", New Object() {intQueryTypeId, intResultType, strDealerCode}, Me.QueryResultFieldListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for QueryResultFieldList.
        ''' </summary>
        Private Sub OnQueryResultFieldListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result is lost.
            If (Not (Me.QueryResultFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QueryResultFieldListCompleted(Me, New QueryResultFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps GetProspectQueryResult onto the service. It is the only call here that also
        ''' passes a table name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProspectQueryResult", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProspectQueryResult(ByVal strQuery As String, ByVal strTableName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is the query, then the table name, then the dealer code. Swapping the
            ' first two strings would compile but would send the wrong values.
            Dim results() As Object = Me.Invoke("GetProspectQueryResult", New Object() {strQuery, strTableName, strDealerCode})
            ' The result DataSet is taken from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetProspectQueryResultAsync(ByVal strQuery As String, ByVal strTableName As String, ByVal strDealerCode As String)
            Me.GetProspectQueryResultAsync(strQuery, strTableName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for GetProspectQueryResult.
        ''' </summary>
        Public Overloads Sub GetProspectQueryResultAsync(ByVal strQuery As String, ByVal strTableName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is filled on first use.
            If (Me.GetProspectQueryResultOperationCompleted Is Nothing) Then
                Me.GetProspectQueryResultOperationCompleted = AddressOf Me.OnGetProspectQueryResultOperationCompleted
            End If
            ' The three strings are captured and sent in the same positional order as in the
            ' synchronous call.
            Me.InvokeAsync("GetProspectQueryResult", New Object() {strQuery, strTableName, strDealerCode}, Me.GetProspectQueryResultOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for GetProspectQueryResult.
        ''' </summary>
        Private Sub OnGetProspectQueryResultOperationCompleted(ByVal arg As Object)
            ' The event is raised only when handlers exist.
            If (Not (Me.GetProspectQueryResultCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProspectQueryResultCompleted(Me, New GetProspectQueryResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This maps GetProspectQueryCount onto the service. It is the second call in this group
        ''' that returns an Integer count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProspectQueryCount", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProspectQueryCount(ByVal strQuery As String, ByVal strDealerCode As String) As Integer
            ' The query text goes first and the dealer code second, both as plain strings.
            Dim results() As Object = Me.Invoke("GetProspectQueryCount", New Object() {strQuery, strDealerCode})
            ' Under VB conversion rules, a Nothing in element 0 becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This delegates with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetProspectQueryCountAsync(ByVal strQuery As String, ByVal strDealerCode As String)
            Me.GetProspectQueryCountAsync(strQuery, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload for GetProspectQueryCount. The userState comes back in
        ''' its completion event args.
        ''' </summary>
        Public Overloads Sub GetProspectQueryCountAsync(ByVal strQuery As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created once and reused.
            If (Me.GetProspectQueryCountOperationCompleted Is Nothing) Then
                Me.GetProspectQueryCountOperationCompleted = AddressOf Me.OnGetProspectQueryCountOperationCompleted
            End If
            ' This returns at once, and the count is delivered later through the completion
            ' callback.
            Me.InvokeAsync("GetProspectQueryCount", New Object() {strQuery, strDealerCode}, Me.GetProspectQueryCountOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
