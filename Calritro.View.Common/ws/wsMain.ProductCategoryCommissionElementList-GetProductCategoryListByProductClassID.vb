' Client-side SOAP calls for commission lists and saves, cash-back payment-term details, and
' product class and category data, each of which also sends a dealer code string. Most operations
' come in two forms. A blocking function sends its arguments through Invoke and casts the first
' result. Async overloads start the same call through InvokeAsync and report the outcome later
' through a Completed event. For each operation, the Async overload stores a callback delegate in
' a field on first use; the base class calls it when the reply arrives, and a private handler
' packs the results, error, cancel flag and user state into event args before raising the event.
' The operation-name strings link each Async call to the SOAP metadata of the method with that
' name.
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
        ''' Starts the category commission list request and returns at once; the reply arrives later
        ''' through the ProductCategoryCommissionListForCategoryCompleted event. The userState
        ''' object comes back untouched in that event's arguments. A caller with several overlapping
        ''' requests can use it to tell the replies apart, and can pass the same object to
        ''' CancelAsync to abandon a pending call.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionListForCategoryAsync(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in the
            ' field afterwards, so later calls reuse one delegate instead of creating a new one
            ' each time.
            If (Me.ProductCategoryCommissionListForCategoryOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionListForCategoryOperationCompleted = AddressOf Me.OnProductCategoryCommissionListForCategoryOperationCompleted
            End If
            ' InvokeAsync looks up the operation's SOAP metadata by this name string and binds the
            ' array to its parameters by position, so the category ID must stay first and the
            ' dealer code second. The stored delegate is later called on the synchronization
            ' context that was current when this line ran.
            Me.InvokeAsync("ProductCategoryCommissionListForCategory", New Object() {ProductCategoryID, strDealerCode}, Me.ProductCategoryCommissionListForCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion callback and turns it into this operation's public
        ''' Completed event; the parameter is typed Object because it has to fit the
        ''' SendOrPostCallback delegate shape.
        ''' </summary>
        Private Sub OnProductCategoryCommissionListForCategoryOperationCompleted(ByVal arg As Object)
            ' An event with no handlers leaves its backing delegate Nothing, so no event args are
            ' built and nothing is raised; the reply, including any error, is then dropped without
            ' notice.
            If (Not (Me.ProductCategoryCommissionListForCategoryCompletedEvent) Is Nothing) Then
                ' The object handed to the callback is the InvokeCompletedEventArgs that the base
                ' class created for this call, so the cast holds for calls started through
                ' InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the decoded return values, Error is set when the call failed or
                ' the server returned a fault, and Cancelled is True after CancelAsync; all four
                ' are passed to the operation-specific args type for the handler to read.
                RaiseEvent ProductCategoryCommissionListForCategoryCompleted(Me, New ProductCategoryCommissionListForCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAP action and the XML namespaces of the request and
        ''' response. Literal with Wrapped means the arguments are written as child elements of one
        ''' element named after the operation, so these values must match the service description or
        ''' the server will not recognise the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionElementList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionElementList(ByVal ProductCategoryCommissionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke serialises the two arguments in array order, posts the request and blocks the
            ' calling thread until the response is read or the proxy's Timeout passes; a SOAP
            ' fault from the server is thrown as a SoapException instead of being returned.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionElementList", New Object() {ProductCategoryCommissionID, strDealerCode})
            ' Element zero of the results array holds the operation's return value; if the
            ' response carries no data set, the cast yields Nothing, so callers must check before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the element list request with Nothing as user state, so
        ''' replies from overlapping calls cannot be told apart by state in the Completed handler.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionElementListAsync(ByVal ProductCategoryCommissionID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionElementListAsync(ProductCategoryCommissionID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three-argument form does the actual work for both overloads. Its delegate field and
        ''' handler belong to this operation alone, so ProductCategoryCommissionElementListCompleted
        ''' fires only for calls made here.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionElementListAsync(ByVal ProductCategoryCommissionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionElementListOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionElementListOperationCompleted = AddressOf Me.OnProductCategoryCommissionElementListOperationCompleted
            End If
            ' The first value is a commission ID, while the ForID operation below takes an element
            ' ID; both send the dealer code second.
            Me.InvokeAsync("ProductCategoryCommissionElementList", New Object() {ProductCategoryCommissionID, strDealerCode}, Me.ProductCategoryCommissionElementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the ProductCategoryCommissionElementList reply arrives and forwards it to that
        ''' operation's event only.
        ''' </summary>
        Private Sub OnProductCategoryCommissionElementListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCommissionElementListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before using the data set, because a
                ' failed or cancelled call has no usable result.
                RaiseEvent ProductCategoryCommissionElementListCompleted(Me, New ProductCategoryCommissionElementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the action name separates this operation from ProductCategoryCommissionElementList,
        ''' since both take an integer and a dealer code; the server picks the operation by that
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionElementListForID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionElementListForID(ByVal ProductCategoryCommissionElementID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The integer here is an element ID; a commission ID passed by mistake is still sent
            ' without complaint, because both are plain integers.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionElementListForID", New Object() {ProductCategoryCommissionElementID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the lookup of a single element with no user state attached.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionElementListForIDAsync(ByVal ProductCategoryCommissionElementID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionElementListForIDAsync(ProductCategoryCommissionElementID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegate setup and dispatch follow the same lazy pattern; completion lands in
        ''' OnProductCategoryCommissionElementListForIDOperationCompleted.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionElementListForIDAsync(ByVal ProductCategoryCommissionElementID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionElementListForIDOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionElementListForIDOperationCompleted = AddressOf Me.OnProductCategoryCommissionElementListForIDOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryCommissionElementListForID", New Object() {ProductCategoryCommissionElementID, strDealerCode}, Me.ProductCategoryCommissionElementListForIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryCommissionElementListForIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCommissionElementListForIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result for this operation is a DataSet, read by the handler from the event
                ' args once Error is known to be Nothing.
                RaiseEvent ProductCategoryCommissionElementListForIDCompleted(Me, New ProductCategoryCommissionElementListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet argument is written as XML with its schema and a diffgram. The diffgram
        ''' records each row's state, so added, changed and deleted rows stay distinguishable in the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Sends the data set of changes together with the dealer code; the call blocks until
            ' the server has handled the save and replied.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionSave", New Object() {dsChanges, strDealerCode})
            ' The reply is a Boolean; converting Nothing to Boolean gives False, so an empty
            ' result reads the same as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ProductCategoryCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous save; the Boolean outcome is known only inside
        ''' ProductCategoryCommissionSaveCompleted, so code that depends on the save succeeding must
        ''' run from that handler, not after this call returns.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionSaveOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionSaveOperationCompleted = AddressOf Me.OnProductCategoryCommissionSaveOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryCommissionSave", New Object() {dsChanges, strDealerCode}, Me.ProductCategoryCommissionSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised for every save reply, whether it succeeded, failed or was cancelled; a False
        ''' result and a non-null Error are separate failure signals the handler has to check.
        ''' </summary>
        Private Sub OnProductCategoryCommissionSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionSaveCompleted(Me, New ProductCategoryCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes only the dealer code, so its wrapped request element holds a single
        ''' child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductCategoryCommissionRule", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductCategoryCommissionRule(ByVal strDealerCode As String) As System.Data.DataSet
            ' The one-element array must still match the operation's parameter list; adding a
            ' filter here would need the same change to the function signature and to the service.
            Dim results() As Object = Me.Invoke("ListProductCategoryCommissionRule", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListProductCategoryCommissionRuleAsync(ByVal strDealerCode As String)
            Me.ListProductCategoryCommissionRuleAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion reaches OnListProductCategoryCommissionRuleOperationCompleted through the
        ''' delegate stored in the field on the first call.
        ''' </summary>
        Public Overloads Sub ListProductCategoryCommissionRuleAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListProductCategoryCommissionRuleOperationCompleted Is Nothing) Then
                Me.ListProductCategoryCommissionRuleOperationCompleted = AddressOf Me.OnListProductCategoryCommissionRuleOperationCompleted
            End If
            Me.InvokeAsync("ListProductCategoryCommissionRule", New Object() {strDealerCode}, Me.ListProductCategoryCommissionRuleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListProductCategoryCommissionRuleCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnListProductCategoryCommissionRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListProductCategoryCommissionRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListProductCategoryCommissionRuleCompleted(Me, New ListProductCategoryCommissionRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six inputs are bound to this action: country, supplier, category, an effective date, a
        ''' future flag and the dealer code; the Date is written as an XML date-time value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionDetailList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order mirrors the signature exactly. With CountryID 1 and SupplierID 2,
            ' swapping the first two entries would send 2 as the country and 1 as the supplier,
            ' and both would pass as valid integers.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionDetailList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as user state to the seven-argument form.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionDetailListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionDetailListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous variant sends the same six values; bFuture is sent as an XML Boolean
        ''' next to the effective date.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionDetailListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionDetailListOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionDetailListOperationCompleted = AddressOf Me.OnProductCategoryCommissionDetailListOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryCommissionDetailList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode}, Me.ProductCategoryCommissionDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With several detail requests outstanding, userState is the only value in the args that
        ''' tells them apart.
        ''' </summary>
        Private Sub OnProductCategoryCommissionDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCommissionDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionDetailListCompleted(Me, New ProductCategoryCommissionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings; this operation adds a product ID to the detail list's inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionListByProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionListByProduct(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal ProductID As Integer, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' ProductID sits fifth, between EffectiveDate and bFuture, not at the end. Compared
            ' with ProductCategoryCommissionDetailList, the Boolean therefore moves from index 4
            ' to index 5, and an array copied from that call must be adjusted.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionListByProduct", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, ProductID, bFuture, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryCommissionListByProductAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal ProductID As Integer, ByVal bFuture As Boolean, ByVal strDealerCode As String)
            Me.ProductCategoryCommissionListByProductAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, ProductID, bFuture, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous array must keep the same seven-value order as the blocking call, since
        ''' both are bound through the same operation metadata.
        ''' </summary>
        Public Overloads Sub ProductCategoryCommissionListByProductAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal ProductID As Integer, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCommissionListByProductOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionListByProductOperationCompleted = AddressOf Me.OnProductCategoryCommissionListByProductOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryCommissionListByProduct", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, ProductID, bFuture, strDealerCode}, Me.ProductCategoryCommissionListByProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the by-product reply to its own event; other commission list events are not
        ''' raised here.
        ''' </summary>
        Private Sub OnProductCategoryCommissionListByProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCommissionListByProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCommissionListByProductCompleted(Me, New ProductCategoryCommissionListByProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cash-back payment-term details are requested by country and category only, with no
        ''' supplier or date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCashBackPaymentTermDetailsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCashBackPaymentTermDetailsList(ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ProductCategoryCashBackPaymentTermDetailsList", New Object() {CountryID, ProductCategoryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryCashBackPaymentTermDetailsListAsync(ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            Me.ProductCategoryCashBackPaymentTermDetailsListAsync(CountryID, ProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives in ProductCategoryCashBackPaymentTermDetailsListCompleted on the
        ''' synchronization context captured when this call was made.
        ''' </summary>
        Public Overloads Sub ProductCategoryCashBackPaymentTermDetailsListAsync(ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryCashBackPaymentTermDetailsListOperationCompleted Is Nothing) Then
                Me.ProductCategoryCashBackPaymentTermDetailsListOperationCompleted = AddressOf Me.OnProductCategoryCashBackPaymentTermDetailsListOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryCashBackPaymentTermDetailsList", New Object() {CountryID, ProductCategoryID, strDealerCode}, Me.ProductCategoryCashBackPaymentTermDetailsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the cash-back details event only when a handler is attached.
        ''' </summary>
        Private Sub OnProductCategoryCashBackPaymentTermDetailsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCashBackPaymentTermDetailsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryCashBackPaymentTermDetailsListCompleted(Me, New ProductCategoryCashBackPaymentTermDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists product classes with their categories using only the dealer code as input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassProductCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassProductCategoryList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ProductClassProductCategoryList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductClassProductCategoryListAsync(ByVal strDealerCode As String)
            Me.ProductClassProductCategoryListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the unfiltered class and category list; its completion delegate is separate from
        ''' the network-filtered variant's.
        ''' </summary>
        Public Overloads Sub ProductClassProductCategoryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductClassProductCategoryListOperationCompleted Is Nothing) Then
                Me.ProductClassProductCategoryListOperationCompleted = AddressOf Me.OnProductClassProductCategoryListOperationCompleted
            End If
            Me.InvokeAsync("ProductClassProductCategoryList", New Object() {strDealerCode}, Me.ProductClassProductCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassProductCategoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassProductCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassProductCategoryListCompleted(Me, New ProductClassProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Network-filtered form of the list above; the network ID goes first in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassProductCategoryListByNetworkID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassProductCategoryListByNetworkID(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ProductClassProductCategoryListByNetworkID", New Object() {iNetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductClassProductCategoryListByNetworkIDAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String)
            Me.ProductClassProductCategoryListByNetworkIDAsync(iNetworkID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The network ID and dealer code are sent in the same order as in the blocking function.
        ''' </summary>
        Public Overloads Sub ProductClassProductCategoryListByNetworkIDAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductClassProductCategoryListByNetworkIDOperationCompleted Is Nothing) Then
                Me.ProductClassProductCategoryListByNetworkIDOperationCompleted = AddressOf Me.OnProductClassProductCategoryListByNetworkIDOperationCompleted
            End If
            Me.InvokeAsync("ProductClassProductCategoryListByNetworkID", New Object() {iNetworkID, strDealerCode}, Me.ProductClassProductCategoryListByNetworkIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassProductCategoryListByNetworkIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassProductCategoryListByNetworkIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassProductCategoryListByNetworkIDCompleted(Me, New ProductClassProductCategoryListByNetworkIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists product classes for a network. Its parameters are identical to
        ''' ProductClassProductCategoryListByNetworkID's, so only the action string decides which
        ''' list comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassListByNetworkID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassListByNetworkID(ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ProductClassListByNetworkID", New Object() {iNetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductClassListByNetworkIDAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String)
            Me.ProductClassListByNetworkIDAsync(iNetworkID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the class list request; the reply is delivered by
        ''' OnProductClassListByNetworkIDOperationCompleted.
        ''' </summary>
        Public Overloads Sub ProductClassListByNetworkIDAsync(ByVal iNetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductClassListByNetworkIDOperationCompleted Is Nothing) Then
                Me.ProductClassListByNetworkIDOperationCompleted = AddressOf Me.OnProductClassListByNetworkIDOperationCompleted
            End If
            Me.InvokeAsync("ProductClassListByNetworkID", New Object() {iNetworkID, strDealerCode}, Me.ProductClassListByNetworkIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassListByNetworkIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassListByNetworkIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassListByNetworkIDCompleted(Me, New ProductClassListByNetworkIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike ProductCategoryCommissionSave, this save returns a DataSet rather than a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassProductCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassProductCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ProductClassProductCategorySave", New Object() {dsChanges, strDealerCode})
            ' The returned data set is a new object deserialised from the reply, not dsChanges
            ' itself, so callers must read results from the returned value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductClassProductCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductClassProductCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the class and category save; the returned data set reaches the
        ''' handler through ProductClassProductCategorySaveCompleted.
        ''' </summary>
        Public Overloads Sub ProductClassProductCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductClassProductCategorySaveOperationCompleted Is Nothing) Then
                Me.ProductClassProductCategorySaveOperationCompleted = AddressOf Me.OnProductClassProductCategorySaveOperationCompleted
            End If
            Me.InvokeAsync("ProductClassProductCategorySave", New Object() {dsChanges, strDealerCode}, Me.ProductClassProductCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for each save reply; the handler reads the returned data set from the event args
        ''' after checking Error.
        ''' </summary>
        Private Sub OnProductClassProductCategorySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassProductCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassProductCategorySaveCompleted(Me, New ProductClassProductCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the categories for one product class; the class ID is the first request value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProductCategoryListByProductClassID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductCategoryListByProductClassID(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the category list for the given class arrives; a server fault is
            ' thrown, not returned.
            Dim results() As Object = Me.Invoke("GetProductCategoryListByProductClassID", New Object() {iProductClassID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState, so if the handler must know which request a reply answers,
        ''' only one such call should be pending at a time.
        ''' </summary>
        Public Overloads Sub GetProductCategoryListByProductClassIDAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String)
            Me.GetProductCategoryListByProductClassIDAsync(iProductClassID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
