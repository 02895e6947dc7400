' Extends the wsMain SOAP client with calls for synchronisation history, synchronised supplier,
' connection-definition and product lists, and product download schedules. Each call returns a
' DataSet, except the delete. Every operation has three forms: a blocking function built on
' Invoke, an async overload that forwards a Nothing userState, and an async overload that starts
' InvokeAsync with a cached completion callback. When an async call ends, the framework hands that
' callback an InvokeCompletedEventArgs, which the matching On...OperationCompleted method
' repackages and raises as the operation's Completed event. The string given to Invoke or
' InvokeAsync must match the method's MessageName if one is set, or else its method name, and the
' argument array must follow the parameter order.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LastRepositorySynchronisedDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LastRepositorySynchronisedDetails(ByVal iSynchronisedType As Integer, ByVal LocalDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke serializes the array as the children of the wrapped literal request element,
            ' in the order given, so the array must list parameters exactly as the signature does.
            ' Both the local and the other dealer code go out as separate elements. A SOAP fault
            ' or transport failure surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("LastRepositorySynchronisedDetails", New Object() {iSynchronisedType, LocalDealerCode, strDealerCode})
            ' The service's single return value sits at index 0 of the results array. CType yields
            ' Nothing when that slot is Nothing and throws InvalidCastException if it holds some
            ' other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LastRepositorySynchronisedDetailsAsync(ByVal iSynchronisedType As Integer, ByVal LocalDealerCode As String, ByVal strDealerCode As String)
            ' Convenience overload that passes Nothing as userState, so the Completed event
            ' reports a Nothing UserState for calls started this way.
            Me.LastRepositorySynchronisedDetailsAsync(iSynchronisedType, LocalDealerCode, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LastRepositorySynchronisedDetailsAsync(ByVal iSynchronisedType As Integer, ByVal LocalDealerCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in this field, so later async
            ' calls on the same client instance reuse it instead of allocating a new delegate each
            ' time.
            If (Me.LastRepositorySynchronisedDetailsOperationCompleted Is Nothing) Then
                Me.LastRepositorySynchronisedDetailsOperationCompleted = AddressOf Me.OnLastRepositorySynchronisedDetailsOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback runs later on the synchronization context
            ' captured when the call started, such as the UI thread in a Windows Forms app. It
            ' receives the results, error, cancellation flag and the userState passed here.
            Me.InvokeAsync("LastRepositorySynchronisedDetails", New Object() {iSynchronisedType, LocalDealerCode, strDealerCode}, Me.LastRepositorySynchronisedDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the async path; it turns the framework's generic completion
        ''' arguments into this operation's own event arguments.
        ''' </summary>
        Private Sub OnLastRepositorySynchronisedDetailsOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate so that no event arguments are built when nothing
            ' is subscribed. In that case the outcome, including any error, is dropped without
            ' notice.
            If (Not (Me.LastRepositorySynchronisedDetailsCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why the
                ' direct cast is used here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so handlers
                ' should check Error and Cancelled before relying on the results.
                RaiseEvent LastRepositorySynchronisedDetailsCompleted(Me, New LastRepositorySynchronisedDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LastSynchronisedDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LastSynchronisedDetails(ByVal iSynchronisedType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as LastRepositorySynchronisedDetails without the local dealer
            ' code: the integer type selector followed by the dealer code, serialized in that
            ' order.
            Dim results() As Object = Me.Invoke("LastSynchronisedDetails", New Object() {iSynchronisedType, strDealerCode})
            ' Index 0 holds the returned DataSet; a Nothing slot passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LastSynchronisedDetailsAsync(ByVal iSynchronisedType As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, which is what the Completed event will then
            ' report.
            Me.LastSynchronisedDetailsAsync(iSynchronisedType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LastSynchronisedDetailsAsync(ByVal iSynchronisedType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates and caches the callback delegate that every asynchronous
            ' LastSynchronisedDetails call on this instance shares.
            If (Me.LastSynchronisedDetailsOperationCompleted Is Nothing) Then
                Me.LastSynchronisedDetailsOperationCompleted = AddressOf Me.OnLastSynchronisedDetailsOperationCompleted
            End If
            ' The arguments, the cached callback and userState go to InvokeAsync together;
            ' userState comes back untouched in the completion arguments, letting a caller match
            ' overlapping calls to their results.
            Me.InvokeAsync("LastSynchronisedDetails", New Object() {iSynchronisedType, strDealerCode}, Me.LastSynchronisedDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async LastSynchronisedDetails call finishes, whether it succeeded, faulted
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnLastSynchronisedDetailsOperationCompleted(ByVal arg As Object)
            ' No event arguments are built unless a handler is attached.
            If (Not (Me.LastSynchronisedDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the framework's Results array along with the error, cancellation flag and
                ' state into the operation-specific arguments.
                RaiseEvent LastSynchronisedDetailsCompleted(Me, New LastSynchronisedDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SynchronisedList(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iSynchronisingID and strDealerCode are sent in that order as the two child elements
            ' of the wrapped SynchronisedList request.
            Dim results() As Object = Me.Invoke("SynchronisedList", New Object() {iSynchronisingID, strDealerCode})
            ' Casts the first result slot to DataSet. A Nothing slot gives Nothing, and a
            ' non-DataSet value throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SynchronisedListAsync(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String)
            ' Shorthand overload; the Completed event for calls started here carries a Nothing
            ' UserState.
            Me.SynchronisedListAsync(iSynchronisingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SynchronisedListAsync(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the SynchronisedList callback delegate once and keeps it for every later
            ' async call on this client.
            If (Me.SynchronisedListOperationCompleted Is Nothing) Then
                Me.SynchronisedListOperationCompleted = AddressOf Me.OnSynchronisedListOperationCompleted
            End If
            ' Starts the request without blocking; the callback stored above receives the outcome
            ' when the response, a fault or a cancellation arrives.
            Me.InvokeAsync("SynchronisedList", New Object() {iSynchronisingID, strDealerCode}, Me.SynchronisedListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSynchronisedListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is ignored, so a failed async SynchronisedList
            ' call goes unnoticed unless a handler is attached.
            If (Not (Me.SynchronisedListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in SynchronisedListCompletedEventArgs before
                ' raising the event on the captured context.
                RaiseEvent SynchronisedListCompleted(Me, New SynchronisedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleListForDate", RequestElementName:="ProductDownLoadScheduleListForDate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductDownLoadScheduleListForDateResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductDownLoadScheduleList(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductDownLoadScheduleListForDateResult")> System.Data.DataSet
            ' This overload's SOAP action and request element are
            ' ProductDownLoadScheduleListForDate, and its result element is
            ' ProductDownLoadScheduleListForDateResult. It therefore reaches a different service
            ' operation than the integer overload, even though both share the VB name. Invoke
            ' finds its description under the plain name ProductDownLoadScheduleList because this
            ' overload sets no MessageName.
            Dim results() As Object = Me.Invoke("ProductDownLoadScheduleList", New Object() {ScheduleDateTime, strDealerCode})
            ' The DataSet read from the ProductDownLoadScheduleListForDateResult element is in
            ' slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleListAsync(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String)
            ' The date overload's async form keeps the plain name
            ' ProductDownLoadScheduleListAsync, while the integer overload's async form is
            ' ProductDownLoadScheduleList1Async.
            Me.ProductDownLoadScheduleListAsync(ScheduleDateTime, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleListAsync(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback for date-based schedule list calls, kept apart from the one used
            ' by ProductDownLoadScheduleList1Async.
            If (Me.ProductDownLoadScheduleListOperationCompleted Is Nothing) Then
                Me.ProductDownLoadScheduleListOperationCompleted = AddressOf Me.OnProductDownLoadScheduleListOperationCompleted
            End If
            ' Uses the plain operation name that matches the date overload; passing
            ' ProductDownLoadScheduleList1 here would pick the integer overload's description
            ' instead.
            Me.InvokeAsync("ProductDownLoadScheduleList", New Object() {ScheduleDateTime, strDealerCode}, Me.ProductDownLoadScheduleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDownLoadScheduleListOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing handles
            ' ProductDownLoadScheduleListCompleted.
            If (Not (Me.ProductDownLoadScheduleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the date overload's completion event; results of the integer overload
                ' arrive through ProductDownLoadScheduleList1Completed instead.
                RaiseEvent ProductDownLoadScheduleListCompleted(Me, New ProductDownLoadScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleList", RequestElementName:="ProductDownLoadScheduleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductDownLoadScheduleListResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="ProductDownLoadScheduleList1")>  _
        Public Function ProductDownLoadScheduleList(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductDownLoadScheduleListResult")> System.Data.DataSet
            ' The overload taking an ID is registered under MessageName
            ' ProductDownLoadScheduleList1, so that name, not the VB method name, is what Invoke
            ' must receive. On the wire its request element is still ProductDownLoadScheduleList,
            ' as set in the attribute.
            Dim results() As Object = Me.Invoke("ProductDownLoadScheduleList1", New Object() {iProductDownLoadScheduleID, strDealerCode})
            ' The DataSet from the ProductDownLoadScheduleListResult element is returned from slot
            ' 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleList1Async(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState into the ID-based async overload.
            Me.ProductDownLoadScheduleList1Async(iProductDownLoadScheduleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleList1Async(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The ID-based overload has its own callback field, so date and ID calls never share a
            ' completion routine.
            If (Me.ProductDownLoadScheduleList1OperationCompleted Is Nothing) Then
                Me.ProductDownLoadScheduleList1OperationCompleted = AddressOf Me.OnProductDownLoadScheduleList1OperationCompleted
            End If
            ' Must use the MessageName ProductDownLoadScheduleList1 to match the synchronous ID
            ' overload's registered description.
            Me.InvokeAsync("ProductDownLoadScheduleList1", New Object() {iProductDownLoadScheduleID, strDealerCode}, Me.ProductDownLoadScheduleList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDownLoadScheduleList1OperationCompleted(ByVal arg As Object)
            ' Ignores the completion when no handler listens to
            ' ProductDownLoadScheduleList1Completed.
            If (Not (Me.ProductDownLoadScheduleList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in ProductDownLoadScheduleList1CompletedEventArgs so
                ' subscribers can tell it apart from the date overload's event.
                RaiseEvent ProductDownLoadScheduleList1Completed(Me, New ProductDownLoadScheduleList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductDownLoadScheduleSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the caller's DataSet with the dealer code and returns the DataSet the service
            ' sends back in slot 0.
            Dim results() As Object = Me.Invoke("ProductDownLoadScheduleSave", New Object() {DS, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts an async save with a Nothing userState.
            Me.ProductDownLoadScheduleSaveAsync(DS, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The save callback delegate is created on the first async save and reused afterwards.
            If (Me.ProductDownLoadScheduleSaveOperationCompleted Is Nothing) Then
                Me.ProductDownLoadScheduleSaveOperationCompleted = AddressOf Me.OnProductDownLoadScheduleSaveOperationCompleted
            End If
            ' The DataSet argument is serialized when the request is sent, so changing it before
            ' the call completes is best avoided.
            Me.InvokeAsync("ProductDownLoadScheduleSave", New Object() {DS, strDealerCode}, Me.ProductDownLoadScheduleSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDownLoadScheduleSaveOperationCompleted(ByVal arg As Object)
            ' A save whose completion has no subscriber finishes silently, including on error.
            If (Not (Me.ProductDownLoadScheduleSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the service's reply and any error into
                ' ProductDownLoadScheduleSaveCompletedEventArgs.
                RaiseEvent ProductDownLoadScheduleSaveCompleted(Me, New ProductDownLoadScheduleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductDownLoadScheduleSearch(ByVal ProductDownLoadScheduleID As Integer, ByVal EmpoyeeID As Integer, ByVal DepartmentID As Integer, ByVal categoryID As Integer, ByVal ScheduleDateFrom As Date, ByVal ScheduleDateto As Date, ByVal ProductCodeORName As String, ByVal bDownLoadingCompleted As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' All nine values are sent in signature order. The two Date values and the Boolean are
            ' value types, so every search request carries a from date, a to date and a completion
            ' flag, even when the caller has no filter in mind for them.
            Dim results() As Object = Me.Invoke("ProductDownLoadScheduleSearch", New Object() {ProductDownLoadScheduleID, EmpoyeeID, DepartmentID, categoryID, ScheduleDateFrom, ScheduleDateto, ProductCodeORName, bDownLoadingCompleted, strDealerCode})
            ' The matching schedules come back as the DataSet in slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleSearchAsync(ByVal ProductDownLoadScheduleID As Integer, ByVal EmpoyeeID As Integer, ByVal DepartmentID As Integer, ByVal categoryID As Integer, ByVal ScheduleDateFrom As Date, ByVal ScheduleDateto As Date, ByVal ProductCodeORName As String, ByVal bDownLoadingCompleted As Boolean, ByVal strDealerCode As String)
            ' Forwards all nine search values and a Nothing userState to the full async overload.
            Me.ProductDownLoadScheduleSearchAsync(ProductDownLoadScheduleID, EmpoyeeID, DepartmentID, categoryID, ScheduleDateFrom, ScheduleDateto, ProductCodeORName, bDownLoadingCompleted, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleSearchAsync(ByVal ProductDownLoadScheduleID As Integer, ByVal EmpoyeeID As Integer, ByVal DepartmentID As Integer, ByVal categoryID As Integer, ByVal ScheduleDateFrom As Date, ByVal ScheduleDateto As Date, ByVal ProductCodeORName As String, ByVal bDownLoadingCompleted As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the search callback on first use.
            If (Me.ProductDownLoadScheduleSearchOperationCompleted Is Nothing) Then
                Me.ProductDownLoadScheduleSearchOperationCompleted = AddressOf Me.OnProductDownLoadScheduleSearchOperationCompleted
            End If
            ' The argument array must repeat the exact order of the synchronous search, since the
            ' request is built from the same operation description.
            Me.InvokeAsync("ProductDownLoadScheduleSearch", New Object() {ProductDownLoadScheduleID, EmpoyeeID, DepartmentID, categoryID, ScheduleDateFrom, ScheduleDateto, ProductCodeORName, bDownLoadingCompleted, strDealerCode}, Me.ProductDownLoadScheduleSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDownLoadScheduleSearchOperationCompleted(ByVal arg As Object)
            ' Skips event construction when nothing listens for search completion.
            If (Not (Me.ProductDownLoadScheduleSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the search results, error, cancellation flag and state to
                ' ProductDownLoadScheduleSearchCompletedEventArgs.
                RaiseEvent ProductDownLoadScheduleSearchCompleted(Me, New ProductDownLoadScheduleSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductDownLoadScheduleDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ProductDownLoadScheduleDelete(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String)
            ' The operation has no return value, so the results array from Invoke is discarded and
            ' a failure is reported as an exception.
            Me.Invoke("ProductDownLoadScheduleDelete", New Object() {iProductDownLoadScheduleID, strDealerCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleDeleteAsync(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String)
            ' Starts an async delete with a Nothing userState.
            Me.ProductDownLoadScheduleDeleteAsync(iProductDownLoadScheduleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDownLoadScheduleDeleteAsync(ByVal iProductDownLoadScheduleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delete callback once and keeps it for later async deletes.
            If (Me.ProductDownLoadScheduleDeleteOperationCompleted Is Nothing) Then
                Me.ProductDownLoadScheduleDeleteOperationCompleted = AddressOf Me.OnProductDownLoadScheduleDeleteOperationCompleted
            End If
            ' The delete's completion carries no result, just an error, a cancellation flag and
            ' userState.
            Me.InvokeAsync("ProductDownLoadScheduleDelete", New Object() {iProductDownLoadScheduleID, strDealerCode}, Me.ProductDownLoadScheduleDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDownLoadScheduleDeleteOperationCompleted(ByVal arg As Object)
            ' A delete with no subscribed handler completes without any notice, even if it failed.
            If (Not (Me.ProductDownLoadScheduleDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, the plain AsyncCompletedEventArgs is used, exposing
                ' only Error, Cancelled and UserState.
                RaiseEvent ProductDownLoadScheduleDeleteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisingSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the DataSet and dealer code to SynchronisingSave and returns the DataSet from
            ' result slot 0.
            Dim results() As Object = Me.Invoke("SynchronisingSave", New Object() {DS, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String)
            ' Async save with a Nothing userState.
            Me.SynchronisingSaveAsync(DS, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The SynchronisingSave callback is built once per client instance.
            If (Me.SynchronisingSaveOperationCompleted Is Nothing) Then
                Me.SynchronisingSaveOperationCompleted = AddressOf Me.OnSynchronisingSaveOperationCompleted
            End If
            ' Returns immediately; the outcome arrives later through the cached callback.
            Me.InvokeAsync("SynchronisingSave", New Object() {DS, strDealerCode}, Me.SynchronisingSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSynchronisingSaveOperationCompleted(ByVal arg As Object)
            ' No event arguments are built without a subscriber.
            If (Not (Me.SynchronisingSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the reply into SynchronisingSaveCompletedEventArgs for subscribers.
                RaiseEvent SynchronisingSaveCompleted(Me, New SynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedSupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SynchronisedSupplierList(ByVal iSupplierSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two identifiers precede the dealer code. Swapping iSupplierSynchronisingID and
            ' iSynchronisingID in the array would still serialize, but each value would land in
            ' the other's element.
            Dim results() As Object = Me.Invoke("SynchronisedSupplierList", New Object() {iSupplierSynchronisingID, iSynchronisingID, strDealerCode})
            ' The supplier list DataSet is in slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SynchronisedSupplierListAsync(ByVal iSupplierSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SynchronisedSupplierListAsync(iSupplierSynchronisingID, iSynchronisingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SynchronisedSupplierListAsync(ByVal iSupplierSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The supplier list callback is created lazily and cached.
            If (Me.SynchronisedSupplierListOperationCompleted Is Nothing) Then
                Me.SynchronisedSupplierListOperationCompleted = AddressOf Me.OnSynchronisedSupplierListOperationCompleted
            End If
            ' Argument order matches the synchronous SynchronisedSupplierList exactly.
            Me.InvokeAsync("SynchronisedSupplierList", New Object() {iSupplierSynchronisingID, iSynchronisingID, strDealerCode}, Me.SynchronisedSupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSynchronisedSupplierListOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed.
            If (Not (Me.SynchronisedSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SynchronisedSupplierListCompleted with the forwarded results, error,
                ' cancellation flag and state.
                RaiseEvent SynchronisedSupplierListCompleted(Me, New SynchronisedSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedConnectionDefinitionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SynchronisedConnectionDefinitionList(ByVal iConnectionDefinitionSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same three-value layout as the supplier list: the connection-definition ID, then the
            ' synchronising ID, then the dealer code.
            Dim results() As Object = Me.Invoke("SynchronisedConnectionDefinitionList", New Object() {iConnectionDefinitionSynchronisingID, iSynchronisingID, strDealerCode})
            ' The connection-definition DataSet is cast from slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SynchronisedConnectionDefinitionListAsync(ByVal iConnectionDefinitionSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SynchronisedConnectionDefinitionListAsync(iConnectionDefinitionSynchronisingID, iSynchronisingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SynchronisedConnectionDefinitionListAsync(ByVal iConnectionDefinitionSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The connection-definition callback is built on first use and reused afterwards.
            If (Me.SynchronisedConnectionDefinitionListOperationCompleted Is Nothing) Then
                Me.SynchronisedConnectionDefinitionListOperationCompleted = AddressOf Me.OnSynchronisedConnectionDefinitionListOperationCompleted
            End If
            ' Starts the request asynchronously with the same argument order as the blocking call.
            Me.InvokeAsync("SynchronisedConnectionDefinitionList", New Object() {iConnectionDefinitionSynchronisingID, iSynchronisingID, strDealerCode}, Me.SynchronisedConnectionDefinitionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSynchronisedConnectionDefinitionListOperationCompleted(ByVal arg As Object)
            ' Ignores the completion when nobody handles
            ' SynchronisedConnectionDefinitionListCompleted.
            If (Not (Me.SynchronisedConnectionDefinitionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in SynchronisedConnectionDefinitionListCompletedEventArgs
                ' before raising the event.
                RaiseEvent SynchronisedConnectionDefinitionListCompleted(Me, New SynchronisedConnectionDefinitionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisedProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SynchronisedProductList(ByVal iProductSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the product synchronising ID, then the synchronising ID, then the dealer code,
            ' in the same layout as the supplier and connection-definition lists.
            Dim results() As Object = Me.Invoke("SynchronisedProductList", New Object() {iProductSynchronisingID, iSynchronisingID, strDealerCode})
            ' The product list DataSet is cast from slot 0, and a Nothing slot gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SynchronisedProductListAsync(ByVal iProductSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState to the full async overload.
            Me.SynchronisedProductListAsync(iProductSynchronisingID, iSynchronisingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SynchronisedProductListAsync(ByVal iProductSynchronisingID As Integer, ByVal iSynchronisingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The product list callback delegate is created once and kept in this field for every
            ' later async call.
            If (Me.SynchronisedProductListOperationCompleted Is Nothing) Then
                Me.SynchronisedProductListOperationCompleted = AddressOf Me.OnSynchronisedProductListOperationCompleted
            End If
            ' InvokeAsync receives the callback field set just above, so the completion routine
            ' assigned there gets the InvokeCompletedEventArgs when the call ends.
            Me.InvokeAsync("SynchronisedProductList", New Object() {iProductSynchronisingID, iSynchronisingID, strDealerCode}, Me.SynchronisedProductListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
