' Client-side calls to a remote SOAP web service covering product categories, their cash-back
' payment terms and their commissions. Each operation follows one path: a blocking function packs
' its arguments into an object array, hands it to the inherited Invoke and casts the first
' returned value. Async overloads hand the same array to InvokeAsync together with a shared
' completion delegate, and a private handler turns the raw completion data into a typed event. The
' delegate fields are filled on first use and then reused. Handlers must be attached to a
' Completed event before the Async call starts, because a completion with no subscriber is
' dropped.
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
        ''' The SOAPAction URI and the request and response namespaces must match the service
        ''' contract exactly. Wrapped parameter style puts the arguments inside one element named
        ''' after the operation, and Literal use writes them as plain schema-typed XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryTangibleListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryTangibleListByte(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds this method's SOAP metadata by the string name, so the string must stay
            ' equal to the method name. The array order must follow the parameter order because
            ' the serializer writes the elements in that order. The call blocks until the response
            ' arrives, and a SOAP fault or transport failure surfaces as an exception here.
            Dim results() As Object = Me.Invoke("ProductCategoryTangibleListByte", New Object() {SupplierID, CountryID, ProductCategoryID, strDealerCode})
            ' The first element of the results array holds the return value, and any out
            ' parameters would follow it. If the service sends a nil element, the cast yields
            ' Nothing, so callers must allow for a missing array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. The call then cannot be told apart from other
        ''' pending calls by state, and CancelAsync cannot single it out.
        ''' </summary>
        Public Overloads Sub ProductCategoryTangibleListByteAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryTangibleListByteAsync(SupplierID, CountryID, ProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState goes back unchanged in the completion event and keys the pending call for
        ''' CancelAsync. A non-null userState that is still in use by another pending call on this
        ''' instance makes InvokeAsync raise an exception.
        ''' </summary>
        Public Overloads Sub ProductCategoryTangibleListByteAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per instance and then reused by every later
            ' call to this operation, so no new delegate is allocated per request.
            If (Me.ProductCategoryTangibleListByteOperationCompleted Is Nothing) Then
                Me.ProductCategoryTangibleListByteOperationCompleted = AddressOf Me.OnProductCategoryTangibleListByteOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback runs later through the synchronization
            ' context captured at call time, so on a UI thread the event fires back on that
            ' thread.
            Me.InvokeAsync("ProductCategoryTangibleListByte", New Object() {SupplierID, CountryID, ProductCategoryID, strDealerCode}, Me.ProductCategoryTangibleListByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes, whether it succeeded, failed or was cancelled.
        ''' It adapts the library's completion arguments to the operation-specific event arguments.
        ''' </summary>
        Private Sub OnProductCategoryTangibleListByteOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the event's delegate is Nothing and the result, including
            ' any error, is discarded without notice.
            If (Not (Me.ProductCategoryTangibleListByteCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to its callback, so this
                ' cast holds for any completion that reaches here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the Error, the cancel flag and the caller's userState are
                ' all passed through unchanged. The typed event arguments are left to read the
                ' first result, so on failure the handler should check Error before reading the
                ' result.
                RaiseEvent ProductCategoryTangibleListByteCompleted(Me, New ProductCategoryTangibleListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations. Only the SOAPAction and the operation
        ''' element name change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListForSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryListForSupplier(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three arguments are sent in the order supplier, country, dealer code, which is the
            ' order the service expects for this operation.
            Dim results() As Object = Me.Invoke("ProductCategoryListForSupplier", New Object() {SupplierID, CountryID, strDealerCode})
            ' The DataSet is rebuilt from the XML that the response carries, including its schema.
            ' A nil response leaves Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState to the overload that does
        ''' the work.
        ''' </summary>
        Public Overloads Sub ProductCategoryListForSupplierAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryListForSupplierAsync(SupplierID, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup and InvokeAsync hand-off as every other Async
        ''' overload here.
        ''' </summary>
        Public Overloads Sub ProductCategoryListForSupplierAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryListForSupplierOperationCompleted Is Nothing) Then
                Me.ProductCategoryListForSupplierOperationCompleted = AddressOf Me.OnProductCategoryListForSupplierOperationCompleted
            End If
            ' The argument array must mirror the synchronous call exactly, or the asynchronous
            ' request would send a different message.
            Me.InvokeAsync("ProductCategoryListForSupplier", New Object() {SupplierID, CountryID, strDealerCode}, Me.ProductCategoryListForSupplierOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion adapter for the supplier category list. It raises its event only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnProductCategoryListForSupplierOperationCompleted(ByVal arg As Object)
            ' Without a handler the completed DataSet is discarded.
            If (Not (Me.ProductCategoryListForSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryListForSupplierCompleted(Me, New ProductCategoryListForSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The search takes a name, a department, an integer active flag and the dealer code.
        ''' Active is sent as a plain integer, so whatever values the service accepts for it pass
        ''' through unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategorySearch(ByVal Name As String, ByVal DepartmentID As Integer, ByVal Active As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A Nothing Name is written as an absent or nil element, not as an empty string. The
            ' service may treat the two differently.
            Dim results() As Object = Me.Invoke("ProductCategorySearch", New Object() {Name, DepartmentID, Active, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategorySearchAsync(ByVal Name As String, ByVal DepartmentID As Integer, ByVal Active As Integer, ByVal strDealerCode As String)
            Me.ProductCategorySearchAsync(Name, DepartmentID, Active, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same userState rules as the other Async overloads apply: a repeated non-null state
        ''' while a call is pending raises an exception.
        ''' </summary>
        Public Overloads Sub ProductCategorySearchAsync(ByVal Name As String, ByVal DepartmentID As Integer, ByVal Active As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategorySearchOperationCompleted Is Nothing) Then
                Me.ProductCategorySearchOperationCompleted = AddressOf Me.OnProductCategorySearchOperationCompleted
            End If
            ' The search criteria array is built fresh for each call, so later changes to the
            ' caller's variables do not affect a request that is already queued.
            Me.InvokeAsync("ProductCategorySearch", New Object() {Name, DepartmentID, Active, strDealerCode}, Me.ProductCategorySearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategorySearchOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.ProductCategorySearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategorySearchCompleted(Me, New ProductCategorySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet of changes. A DataSet serializes with its schema and as a
        ''' diffgram, so each row's Added, Modified or Deleted state reaches the service. Calling
        ''' AcceptChanges before saving would leave nothing marked for the service to apply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' dsChanges is sent as given, and this method does not change its row states
            ' afterwards. Callers decide whether to accept changes locally after a True result.
            Dim results() As Object = Me.Invoke("ProductCategorySave", New Object() {dsChanges, strDealerCode})
            ' CType turns a Nothing result into False, so a missing value reads the same as a
            ' reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState, which makes overlapping saves impossible to tell apart in
        ''' the completion event.
        ''' </summary>
        Public Overloads Sub ProductCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet object is held in the argument array until the request is written. Editing
        ''' it before the call completes may change what is sent.
        ''' </summary>
        Public Overloads Sub ProductCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategorySaveOperationCompleted Is Nothing) Then
                Me.ProductCategorySaveOperationCompleted = AddressOf Me.OnProductCategorySaveOperationCompleted
            End If
            ' Queues the save. The Boolean outcome arrives only through the completion event.
            Me.InvokeAsync("ProductCategorySave", New Object() {dsChanges, strDealerCode}, Me.ProductCategorySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategorySaveOperationCompleted(ByVal arg As Object)
            ' Raises the save completion only for subscribers.
            If (Not (Me.ProductCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategorySaveCompleted(Me, New ProductCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like ProductCategorySave, but the service replies with a DataSet, so keys or values
        ''' assigned by the server can be merged back into local data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySaveAndReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategorySaveAndReturn(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the same two arguments as ProductCategorySave under a different operation
            ' name.
            Dim results() As Object = Me.Invoke("ProductCategorySaveAndReturn", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a new object built from the response and is not the
            ' dsChanges instance passed in. Callers that want the results in their own data must
            ' merge them.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategorySaveAndReturnAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductCategorySaveAndReturnAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field, so callbacks for this operation never mix with plain save
        ''' completions.
        ''' </summary>
        Public Overloads Sub ProductCategorySaveAndReturnAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategorySaveAndReturnOperationCompleted Is Nothing) Then
                Me.ProductCategorySaveAndReturnOperationCompleted = AddressOf Me.OnProductCategorySaveAndReturnOperationCompleted
            End If
            ' The completion event later carries the returned DataSet in its Results array.
            Me.InvokeAsync("ProductCategorySaveAndReturn", New Object() {dsChanges, strDealerCode}, Me.ProductCategorySaveAndReturnOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategorySaveAndReturnOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategorySaveAndReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results through. The typed event arguments expose the returned
                ' DataSet.
                RaiseEvent ProductCategorySaveAndReturnCompleted(Me, New ProductCategorySaveAndReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists cash-back payment terms for one category within one country. Category comes first
        ''' here, unlike the supplier list, where supplier comes first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCashBackPaymentTermList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCashBackPaymentTermList(ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument order is category, country, dealer code and must match the service's
            ' parameter order.
            Dim results() As Object = Me.Invoke("ProductCategoryCashBackPaymentTermList", New Object() {ProductCategoryID, CountryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub ProductCategoryCashBackPaymentTermListAsync(ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryCashBackPaymentTermListAsync(ProductCategoryID, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cash-back list gets its own completion delegate, created on first use.
        ''' </summary>
        Public Overloads Sub ProductCategoryCashBackPaymentTermListAsync(ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCashBackPaymentTermListOperationCompleted Is Nothing) Then
                Me.ProductCategoryCashBackPaymentTermListOperationCompleted = AddressOf Me.OnProductCategoryCashBackPaymentTermListOperationCompleted
            End If
            ' Queues the cash-back term list request without blocking the caller.
            Me.InvokeAsync("ProductCategoryCashBackPaymentTermList", New Object() {ProductCategoryID, CountryID, strDealerCode}, Me.ProductCategoryCashBackPaymentTermListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCashBackPaymentTermListOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is dropped.
            If (Not (Me.ProductCategoryCashBackPaymentTermListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCashBackPaymentTermListCompleted(Me, New ProductCategoryCashBackPaymentTermListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves payment-term changes for a given category and country and returns a DataSet. The
        ''' category and country travel alongside the changes, so the changed rows are paired with
        ''' that category and country by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCashBackPaymentTermSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCashBackPaymentTermSave(ByVal dsChanges As System.Data.DataSet, ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments go in the order changes, category, country, dealer code. The diffgram
            ' form of dsChanges carries each row's change state.
            Dim results() As Object = Me.Invoke("ProductCategoryCashBackPaymentTermSave", New Object() {dsChanges, ProductCategoryID, CountryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryCashBackPaymentTermSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryCashBackPaymentTermSaveAsync(dsChanges, ProductCategoryID, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct delegate field keeps cash-back save completions apart from other saves.
        ''' </summary>
        Public Overloads Sub ProductCategoryCashBackPaymentTermSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ProductCategoryID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCashBackPaymentTermSaveOperationCompleted Is Nothing) Then
                Me.ProductCategoryCashBackPaymentTermSaveOperationCompleted = AddressOf Me.OnProductCategoryCashBackPaymentTermSaveOperationCompleted
            End If
            ' The array here must stay in step with the synchronous
            ' ProductCategoryCashBackPaymentTermSave call.
            Me.InvokeAsync("ProductCategoryCashBackPaymentTermSave", New Object() {dsChanges, ProductCategoryID, CountryID, strDealerCode}, Me.ProductCategoryCashBackPaymentTermSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCashBackPaymentTermSaveOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler exists, and it carries either the returned DataSet or an
            ' error.
            If (Not (Me.ProductCategoryCashBackPaymentTermSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCashBackPaymentTermSaveCompleted(Me, New ProductCategoryCashBackPaymentTermSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches commission data by country, supplier, category and an effective date. The date
        ''' is serialized as an XML dateTime, so its Kind affects the time-zone offset that is
        ''' written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionSearch(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments, with the date fourth. The country, supplier, category order differs
            ' from ProductCategoryListForSupplier, so arguments cannot be reordered between the
            ' two calls.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionSearch", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionSearchAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionSearchAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy delegate pattern and the userState rules of the other Async overloads.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionSearchAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionSearchOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionSearchOperationCompleted = AddressOf Me.OnProductCategoryCommissionSearchOperationCompleted
            End If
            ' The arguments are copied into a new array for the queued request.
            Me.InvokeAsync("ProductCategoryCommissionSearch", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode}, Me.ProductCategoryCommissionSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCommissionSearchOperationCompleted(ByVal arg As Object)
            ' Drops the search result when no handler is attached.
            If (Not (Me.ProductCategoryCommissionSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionSearchCompleted(Me, New ProductCategoryCommissionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes exactly the same parameters as ProductCategoryCommissionSearch but calls a
        ''' separate service operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Because the argument list matches the search call, a wrong operation string here
            ' would still serialize without complaint. Only the name picks which service logic
            ' runs.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryCommissionListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This operation's completion delegate is created on first use.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionListOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionListOperationCompleted = AddressOf Me.OnProductCategoryCommissionListOperationCompleted
            End If
            ' Queues the commission list call with the same five ordered arguments.
            Me.InvokeAsync("ProductCategoryCommissionList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode}, Me.ProductCategoryCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCommissionListOperationCompleted(ByVal arg As Object)
            ' A subscriber is required for the list result to be seen.
            If (Not (Me.ProductCategoryCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionListCompleted(Me, New ProductCategoryCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet of commission information for the same country, supplier, category and
        ''' date keys used by the search and list calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionInfo(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the same argument order as the other two commission lookups.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionInfo", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryCommissionInfoAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionInfoAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the completion delegate for this operation.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionInfoAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionInfoOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionInfoOperationCompleted = AddressOf Me.OnProductCategoryCommissionInfoOperationCompleted
            End If
            ' Queues the request. Errors come back through the event's Error rather than being
            ' thrown here.
            Me.InvokeAsync("ProductCategoryCommissionInfo", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, strDealerCode}, Me.ProductCategoryCommissionInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCommissionInfoOperationCompleted(ByVal arg As Object)
            ' The error and cancel state are forwarded only when a handler is attached.
            If (Not (Me.ProductCategoryCommissionInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionInfoCompleted(Me, New ProductCategoryCommissionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six inputs: the category, a second dealer code to search for, two Boolean switches and
        ''' an effective date. The caller's own strDealerCode is passed separately and last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionForSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionForSynchronizing(ByVal ProductCategoryID As Integer, ByVal SearchingDealerCode As String, ByVal FirstCommissionStructure As Boolean, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' SearchingDealerCode and strDealerCode are both strings next to other parameters, so
            ' swapping them would compile and still be sent. Keep the order exactly as in the
            ' signature.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionForSynchronizing", New Object() {ProductCategoryID, SearchingDealerCode, FirstCommissionStructure, EffectiveDate, Latest, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all six arguments plus a Nothing userState.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionForSynchronizingAsync(ByVal ProductCategoryID As Integer, ByVal SearchingDealerCode As String, ByVal FirstCommissionStructure As Boolean, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionForSynchronizingAsync(ProductCategoryID, SearchingDealerCode, FirstCommissionStructure, EffectiveDate, Latest, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same userState and delegate rules as the rest of the operations apply.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionForSynchronizingAsync(ByVal ProductCategoryID As Integer, ByVal SearchingDealerCode As String, ByVal FirstCommissionStructure As Boolean, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionForSynchronizingOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionForSynchronizingOperationCompleted = AddressOf Me.OnProductCategoryCommissionForSynchronizingOperationCompleted
            End If
            ' The array must list all six values in signature order to match the synchronous call.
            Me.InvokeAsync("ProductCategoryCommissionForSynchronizing", New Object() {ProductCategoryID, SearchingDealerCode, FirstCommissionStructure, EffectiveDate, Latest, strDealerCode}, Me.ProductCategoryCommissionForSynchronizingOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCommissionForSynchronizingOperationCompleted(ByVal arg As Object)
            ' Raises the completed event only when subscribed.
            If (Not (Me.ProductCategoryCommissionForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionForSynchronizingCompleted(Me, New ProductCategoryCommissionForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists commission data keyed only by category and dealer code, without country, supplier
        ''' or date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionListForCategory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionListForCategory(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only two arguments are sent, in the order category then dealer code.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionListForCategory", New Object() {ProductCategoryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload taking a userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionListForCategoryAsync(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            ' Any call made this way carries no caller state in its completion.
            Me.ProductCategoryCommissionListForCategoryAsync(ProductCategoryID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
