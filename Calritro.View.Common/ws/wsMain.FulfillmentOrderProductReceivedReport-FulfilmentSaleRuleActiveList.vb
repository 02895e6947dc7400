' Wraps a group of fulfilment, despatch-import and fulfilment-sale-rule operations of the wsMain
' SOAP service as members of the client proxy, each in a blocking form and an event-based
' asynchronous form. A blocking function packs its arguments into an object array in declared
' order, calls Invoke under its own name and casts the first result. The short Async overload
' forwards Nothing as the user state to the full overload. The full overload creates its callback
' delegate field on first use and calls InvokeAsync. A private completion handler then turns the
' InvokeCompletedEventArgs into a typed event-args object and raises the matching Completed event.
' Every operation invoked here sends strDealerCode as its last argument.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' InvokeAsync passes this handler an InvokeCompletedEventArgs boxed as Object. The handler
        ''' runs through the asynchronous operation captured when the call started, so under a UI
        ''' synchronization context subscribers run on the thread that began the call.
        ''' </summary>
        Private Sub OnFulfillmentDespatchpendingUpdateOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is test. The event's backing delegate is Nothing when no
            ' handler is attached, and in that case the typed args are never built.
            If (Not (Me.FulfillmentDespatchpendingUpdateCompletedEvent) Is Nothing) Then
                ' When arg comes from InvokeAsync it is always an InvokeCompletedEventArgs. Any
                ' other object would make this cast throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A SOAP fault, transport failure or cancellation still reaches this line with
                ' Error or Cancelled set. Subscribers must check those before they read any
                ' result.
                RaiseEvent FulfillmentDespatchpendingUpdateCompleted(Me, New FulfillmentDespatchpendingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfillmentOrderProductReceivedReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfillmentOrderProductReceivedReport(ByVal iSupplierID As Integer, ByVal GRNReceivedDateFrom As Date, ByVal GRNReceivedDateTo As Date, ByVal bIsGroupByProduct As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this function's SOAP attribute by the name string, so the string
            ' must match the function name exactly. The array must follow the declared parameter
            ' order because wrapped literal style writes the parameters as child elements in that
            ' order. The two Date values go out as xsd:dateTime. bIsGroupByProduct is an Integer,
            ' so where an implicit conversion from Boolean is allowed, True is sent as -1 and not
            ' 1.
            Dim results() As Object = Me.Invoke("FulfillmentOrderProductReceivedReport", New Object() {iSupplierID, GRNReceivedDateFrom, GRNReceivedDateTo, bIsGroupByProduct, strDealerCode})
            ' Invoke throws on a SOAP fault or a network error, so this line runs only after a
            ' normal reply. results(0) holds the return value, and a Nothing result stays Nothing
            ' after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfillmentOrderProductReceivedReportAsync(ByVal iSupplierID As Integer, ByVal GRNReceivedDateFrom As Date, ByVal GRNReceivedDateTo As Date, ByVal bIsGroupByProduct As Integer, ByVal strDealerCode As String)
            ' Without a user state, completion handlers cannot tell one report request from
            ' another. Use the full overload to tag each call when several may be in flight.
            Me.FulfillmentOrderProductReceivedReportAsync(iSupplierID, GRNReceivedDateFrom, GRNReceivedDateTo, bIsGroupByProduct, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfillmentOrderProductReceivedReportAsync(ByVal iSupplierID As Integer, ByVal GRNReceivedDateFrom As Date, ByVal GRNReceivedDateTo As Date, ByVal bIsGroupByProduct As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is created on the first asynchronous report call and reused after
            ' that. All later report calls on this proxy instance share that one callback.
            If (Me.FulfillmentOrderProductReceivedReportOperationCompleted Is Nothing) Then
                Me.FulfillmentOrderProductReceivedReportOperationCompleted = AddressOf Me.OnFulfillmentOrderProductReceivedReportOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The DataSet
            ' reaches the caller only through FulfillmentOrderProductReceivedReportCompleted,
            ' never as a return value here.
            Me.InvokeAsync("FulfillmentOrderProductReceivedReport", New Object() {iSupplierID, GRNReceivedDateFrom, GRNReceivedDateTo, bIsGroupByProduct, strDealerCode}, Me.FulfillmentOrderProductReceivedReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfillmentOrderProductReceivedReportOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completed report DataSet is dropped here, and nothing else
            ' receives it.
            If (Not (Me.FulfillmentOrderProductReceivedReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results as received, so the report DataSet sits in the
                ' first element as in the blocking version.
                RaiseEvent FulfillmentOrderProductReceivedReportCompleted(Me, New FulfillmentOrderProductReceivedReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveFulfilmentDespatchImport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveFulfilmentDespatchImport(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as XML inside the SOAP body, so the request grows with the
            ' number of rows sent. The returned DataSet is a separate object built from the
            ' response, so callers must use it, or merge it, to see what the server sent back.
            Dim results() As Object = Me.Invoke("SaveFulfilmentDespatchImport", New Object() {dsChanges, strDealerCode})
            ' A reply that is not a DataSet makes this cast throw InvalidCastException, after the
            ' server has already handled the import.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveFulfilmentDespatchImportAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as userState, so the completion event for this import carries no
            ' caller tag.
            Me.SaveFulfilmentDespatchImportAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveFulfilmentDespatchImportAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' This field is per proxy instance: a second proxy object builds its own delegate on
            ' its first import call.
            If (Me.SaveFulfilmentDespatchImportOperationCompleted Is Nothing) Then
                Me.SaveFulfilmentDespatchImportOperationCompleted = AddressOf Me.OnSaveFulfilmentDespatchImportOperationCompleted
            End If
            ' The argument order here must match the blocking version, dsChanges first and then
            ' strDealerCode. Both paths map positions to the same wrapped SOAP elements.
            Me.InvokeAsync("SaveFulfilmentDespatchImport", New Object() {dsChanges, strDealerCode}, Me.SaveFulfilmentDespatchImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveFulfilmentDespatchImportOperationCompleted(ByVal arg As Object)
            ' The same subscriber test used by every completion handler in the class: with no
            ' handler attached, the import outcome, errors included, goes unobserved.
            If (Not (Me.SaveFulfilmentDespatchImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the asynchronous import arrive in Error instead of being thrown,
                ' unlike the blocking SaveFulfilmentDespatchImport, which throws from Invoke.
                RaiseEvent SaveFulfilmentDespatchImportCompleted(Me, New SaveFulfilmentDespatchImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentDespatchImportEmptyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfilmentDespatchImportEmptyList(ByVal strDealerCode As String) As System.Data.DataSet
            ' strDealerCode is the only argument, so the request body holds a single wrapped
            ' element.
            Dim results() As Object = Me.Invoke("FulfilmentDespatchImportEmptyList", New Object() {strDealerCode})
            ' The name suggests an empty list, but this proxy only passes through whatever DataSet
            ' the server returns, and it does not check the row count.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfilmentDespatchImportEmptyListAsync(ByVal strDealerCode As String)
            ' Like the other short overloads, this one forwards Nothing as the user state.
            Me.FulfilmentDespatchImportEmptyListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfilmentDespatchImportEmptyListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FulfilmentDespatchImportEmptyListOperationCompleted Is Nothing) Then
                Me.FulfilmentDespatchImportEmptyListOperationCompleted = AddressOf Me.OnFulfilmentDespatchImportEmptyListOperationCompleted
            End If
            ' The single-element array must keep the element the service expects. Adding a
            ' parameter means changing the function signature, this array and the one in the
            ' blocking version together.
            Me.InvokeAsync("FulfilmentDespatchImportEmptyList", New Object() {strDealerCode}, Me.FulfilmentDespatchImportEmptyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfilmentDespatchImportEmptyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FulfilmentDespatchImportEmptyListCompletedEvent) Is Nothing) Then
                ' The same cast as in the other handlers, valid because InvokeAsync is the only
                ' caller that supplies arg.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FulfilmentDespatchImportEmptyListCompleted(Me, New FulfilmentDespatchImportEmptyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessFulfillmentDespatchOrders", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessFulfillmentDespatchOrders(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values are sent in declared order: the DataSet, four integers and the dealer
            ' code. The same list is used by the UBL and ForWithoutEbusinessProcess variants, so
            ' swapping two integer arguments compiles but sends the wrong value to the service.
            Dim results() As Object = Me.Invoke("ProcessFulfillmentDespatchOrders", New Object() {ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode})
            ' This variant returns a DataSet, while the UBL variant sends identical arguments and
            ' returns a String.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessFulfillmentDespatchOrdersAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as the state. Tag calls with the full overload when several
            ' despatch batches may run at once.
            Me.ProcessFulfillmentDespatchOrdersAsync(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessFulfillmentDespatchOrdersAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each despatch variant keeps its own delegate field, so the completion handlers of
            ' the three despatch operations never mix.
            If (Me.ProcessFulfillmentDespatchOrdersOperationCompleted Is Nothing) Then
                Me.ProcessFulfillmentDespatchOrdersOperationCompleted = AddressOf Me.OnProcessFulfillmentDespatchOrdersOperationCompleted
            End If
            ' The argument array duplicates the one in the blocking function. Any reordering must
            ' be made in both places, or the two paths will send different elements.
            Me.InvokeAsync("ProcessFulfillmentDespatchOrders", New Object() {ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode}, Me.ProcessFulfillmentDespatchOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessFulfillmentDespatchOrdersOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so a fire-and-forget call gives no
            ' sign of failure.
            If (Not (Me.ProcessFulfillmentDespatchOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args for this operation carry the DataSet results. The UBL and
                ' ForWithoutEbusinessProcess events have their own args types.
                RaiseEvent ProcessFulfillmentDespatchOrdersCompleted(Me, New ProcessFulfillmentDespatchOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessFulfillmentDespatchOrdersUBL", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessFulfillmentDespatchOrdersUBL(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As String
            ' The same six arguments as ProcessFulfillmentDespatchOrders, but sent under the
            ' operation name ProcessFulfillmentDespatchOrdersUBL.
            Dim results() As Object = Me.Invoke("ProcessFulfillmentDespatchOrdersUBL", New Object() {ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode})
            ' The reply is cast to String. A Nothing reply returns Nothing, and a reply of another
            ' type throws InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessFulfillmentDespatchOrdersUBLAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state to the full overload below.
            Me.ProcessFulfillmentDespatchOrdersUBLAsync(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessFulfillmentDespatchOrdersUBLAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created only once per proxy instance, so later UBL calls reuse the same callback.
            If (Me.ProcessFulfillmentDespatchOrdersUBLOperationCompleted Is Nothing) Then
                Me.ProcessFulfillmentDespatchOrdersUBLOperationCompleted = AddressOf Me.OnProcessFulfillmentDespatchOrdersUBLOperationCompleted
            End If
            ' The String result is not returned here; it reaches callers only through
            ' ProcessFulfillmentDespatchOrdersUBLCompleted.
            Me.InvokeAsync("ProcessFulfillmentDespatchOrdersUBL", New Object() {ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode}, Me.ProcessFulfillmentDespatchOrdersUBLOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessFulfillmentDespatchOrdersUBLOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProcessFulfillmentDespatchOrdersUBLCompletedEvent) Is Nothing) Then
                ' arg always comes from InvokeAsync, so the cast holds for every call made through
                ' this proxy.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the String from the typed args after checking Error and
                ' Cancelled.
                RaiseEvent ProcessFulfillmentDespatchOrdersUBLCompleted(Me, New ProcessFulfillmentDespatchOrdersUBLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessFulfillmentDespatchOrdersForWith" & _ 
            "outEbusinessProcess", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcess(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SOAP action in the attribute is split across two source lines, but the string
            ' passed to Invoke is the function name in one piece, and it must match that name
            ' exactly.
            Dim results() As Object = Me.Invoke("ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcess", New Object() {ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode})
            ' Returns a DataSet like ProcessFulfillmentDespatchOrders, although this is a separate
            ' service operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state.
            Me.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessAsync(ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessAsync(ByVal ds As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal workSatationID As Integer, ByVal ShiftID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This long-named field follows the same lazy creation as the others: it is created on
            ' the first call and reused afterwards.
            If (Me.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessOperationCompleted Is Nothing) Then
                Me.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessOperationCompleted = AddressOf Me.OnProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessOperationCompleted
            End If
            ' The array order is identical to the other two despatch operations: ds, EmployeeID,
            ' SiteID, workSatationID, ShiftID, strDealerCode.
            Me.InvokeAsync("ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcess", New Object() {ds, EmployeeID, SiteID, workSatationID, ShiftID, strDealerCode}, Me.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached, whatever the outcome of the
            ' call.
            If (Not (Me.ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed to the typed args without
                ' being checked first.
                RaiseEvent ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompleted(Me, New ProcessFulfillmentDespatchOrdersForWithoutEbusinessProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentSaleRuleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfilmentSaleRuleList(ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The rule ID goes first and the dealer code second. The service decides what an ID
            ' such as 0 returns, because this proxy passes it through unchanged.
            Dim results() As Object = Me.Invoke("FulfilmentSaleRuleList", New Object() {intFulfilmentSaleRuleID, strDealerCode})
            ' A reply of another type throws InvalidCastException here, and a Nothing reply
            ' returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleListAsync(ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state to the full overload.
            Me.FulfilmentSaleRuleListAsync(intFulfilmentSaleRuleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleListAsync(ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and shared by all later rule-list
            ' calls.
            If (Me.FulfilmentSaleRuleListOperationCompleted Is Nothing) Then
                Me.FulfilmentSaleRuleListOperationCompleted = AddressOf Me.OnFulfilmentSaleRuleListOperationCompleted
            End If
            ' The integer and dealer code keep the same positions as in the blocking
            ' FulfilmentSaleRuleList.
            Me.InvokeAsync("FulfilmentSaleRuleList", New Object() {intFulfilmentSaleRuleID, strDealerCode}, Me.FulfilmentSaleRuleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfilmentSaleRuleListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FulfilmentSaleRuleListCompletedEvent) Is Nothing) Then
                ' The same cast as in the other handlers, safe because arg comes from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancellation or failure still raises the event, so handlers check Cancelled and
                ' Error before they read the DataSet.
                RaiseEvent FulfilmentSaleRuleListCompleted(Me, New FulfilmentSaleRuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentSaleRuleUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfilmentSaleRuleUpdate(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole dsSource DataSet is serialized into the request. The returned DataSet is a
            ' separate object, and dsSource is not replaced by it.
            Dim results() As Object = Me.Invoke("FulfilmentSaleRuleUpdate", New Object() {dsSource, strDealerCode})
            ' Invoke has already thrown on a fault, so reaching this line means the update reply
            ' arrived.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleUpdateAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state.
            Me.FulfilmentSaleRuleUpdateAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleUpdateAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is created on the first update call and reused afterwards.
            If (Me.FulfilmentSaleRuleUpdateOperationCompleted Is Nothing) Then
                Me.FulfilmentSaleRuleUpdateOperationCompleted = AddressOf Me.OnFulfilmentSaleRuleUpdateOperationCompleted
            End If
            ' The argument order, dsSource then strDealerCode, matches the blocking
            ' FulfilmentSaleRuleUpdate.
            Me.InvokeAsync("FulfilmentSaleRuleUpdate", New Object() {dsSource, strDealerCode}, Me.FulfilmentSaleRuleUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfilmentSaleRuleUpdateOperationCompleted(ByVal arg As Object)
            ' Update results are discarded when nothing is subscribed.
            If (Not (Me.FulfilmentSaleRuleUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FulfilmentSaleRuleUpdateCompleted(Me, New FulfilmentSaleRuleUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentSaleRuleDatailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfilmentSaleRuleDatailList(ByVal intFulfilmentSaleRuleDetailID As Integer, ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The detail ID comes before the rule ID. Both are Integer, so swapping them compiles
            ' but queries the wrong record.
            Dim results() As Object = Me.Invoke("FulfilmentSaleRuleDatailList", New Object() {intFulfilmentSaleRuleDetailID, intFulfilmentSaleRuleID, strDealerCode})
            ' The reply is cast to DataSet with the same failure behaviour as the other list
            ' calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleDatailListAsync(ByVal intFulfilmentSaleRuleDetailID As Integer, ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state while keeping the detail-ID-then-rule-ID order.
            Me.FulfilmentSaleRuleDatailListAsync(intFulfilmentSaleRuleDetailID, intFulfilmentSaleRuleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleDatailListAsync(ByVal intFulfilmentSaleRuleDetailID As Integer, ByVal intFulfilmentSaleRuleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FulfilmentSaleRuleDatailListOperationCompleted Is Nothing) Then
                Me.FulfilmentSaleRuleDatailListOperationCompleted = AddressOf Me.OnFulfilmentSaleRuleDatailListOperationCompleted
            End If
            ' This three-element array must keep the same order as the blocking call.
            Me.InvokeAsync("FulfilmentSaleRuleDatailList", New Object() {intFulfilmentSaleRuleDetailID, intFulfilmentSaleRuleID, strDealerCode}, Me.FulfilmentSaleRuleDatailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfilmentSaleRuleDatailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FulfilmentSaleRuleDatailListCompletedEvent) Is Nothing) Then
                ' arg comes only from InvokeAsync, so the cast holds here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FulfilmentSaleRuleDatailListCompleted(Me, New FulfilmentSaleRuleDatailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentSaleRuleDatailInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfilmentSaleRuleDatailInsert(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsSource is serialized whole, so its row count sets the request size.
            Dim results() As Object = Me.Invoke("FulfilmentSaleRuleDatailInsert", New Object() {dsSource, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleDatailInsertAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state.
            Me.FulfilmentSaleRuleDatailInsertAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleDatailInsertAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FulfilmentSaleRuleDatailInsertOperationCompleted Is Nothing) Then
                Me.FulfilmentSaleRuleDatailInsertOperationCompleted = AddressOf Me.OnFulfilmentSaleRuleDatailInsertOperationCompleted
            End If
            ' InvokeAsync returns before the insert completes. The outcome is known only in
            ' FulfilmentSaleRuleDatailInsertCompleted.
            Me.InvokeAsync("FulfilmentSaleRuleDatailInsert", New Object() {dsSource, strDealerCode}, Me.FulfilmentSaleRuleDatailInsertOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfilmentSaleRuleDatailInsertOperationCompleted(ByVal arg As Object)
            If (Not (Me.FulfilmentSaleRuleDatailInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors arrive here in Error instead of being thrown, unlike the blocking insert.
                RaiseEvent FulfilmentSaleRuleDatailInsertCompleted(Me, New FulfilmentSaleRuleDatailInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentSaleRuleActiveList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfilmentSaleRuleActiveList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single dealer-code argument. Which rules count as active is decided by the
            ' service, not by this proxy.
            Dim results() As Object = Me.Invoke("FulfilmentSaleRuleActiveList", New Object() {strDealerCode})
            ' Returns the cast DataSet, or Nothing when the reply held no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleActiveListAsync(ByVal strDealerCode As String)
            ' Forwards Nothing as the user state.
            Me.FulfilmentSaleRuleActiveListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfilmentSaleRuleActiveListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and reused for later active-list calls on this
            ' instance.
            If (Me.FulfilmentSaleRuleActiveListOperationCompleted Is Nothing) Then
                Me.FulfilmentSaleRuleActiveListOperationCompleted = AddressOf Me.OnFulfilmentSaleRuleActiveListOperationCompleted
            End If
            ' Results arrive only through the completion callback stored in
            ' FulfilmentSaleRuleActiveListOperationCompleted.
            Me.InvokeAsync("FulfilmentSaleRuleActiveList", New Object() {strDealerCode}, Me.FulfilmentSaleRuleActiveListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
