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
        ''' This is the completion callback for ProductPriceDetailList, with the same rule: args are
        ''' built and the event is raised only when a handler is attached.
        ''' </summary>
        Private Sub OnProductPriceDetailListOperationCompleted(ByVal arg As Object)
            ' RaiseEvent reads the handler list again and checks it for Nothing, so a handler
            ' removed between this test and the raise causes no error. The test here only avoids
            ' building an args object that nobody would receive.
            If (Not (Me.ProductPriceDetailListCompletedEvent) Is Nothing) Then
                ' The callback always receives InvokeCompletedEventArgs from InvokeAsync, so the
                ' cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each completion builds a new args object from the four InvokeCompletedEventArgs
                ' values. A handler that keeps a reference to it will not see a later call's data
                ' appear in it.
                RaiseEvent ProductPriceDetailListCompleted(Me, New ProductPriceDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Literal use and Wrapped style, each request is one element named after the
        ''' operation, in the request namespace. Each parameter becomes a child element named after
        ''' the VB parameter. Renaming a parameter, or changing the action URI or either namespace,
        ''' changes the message the service receives. This holds for every operation attribute in
        ''' this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceWithCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceWithCommissionList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal SerchIn As String, ByVal Department As Integer, ByVal bWithVat As Boolean) As System.Data.DataSet
            ' Invoke finds this function's serialization metadata by the name string, so the
            ' string must match the function name exactly. The values in the array are matched to
            ' the parameters by position. Here nine values go to nine parameters, and swapping two
            ' Integers, such as SupplierID and Department, would compile and send wrong data.
            Dim results() As Object = Me.Invoke("ProductPriceWithCommissionList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, SerchIn, Department, bWithVat})
            ' Slot 0 holds the operation's return value. CType passes Nothing through as Nothing,
            ' and throws InvalidCastException if the object is not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shortcut passes Nothing as userState. A handler then cannot tell this call apart
        ''' from another pending call of the same operation.
        ''' </summary>
        Public Overloads Sub ProductPriceWithCommissionListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal SerchIn As String, ByVal Department As Integer, ByVal bWithVat As Boolean)
            ' Forwarding to the userState overload keeps the nine-value argument array in one
            ' place, so the two overloads cannot send the values in different orders.
            Me.ProductPriceWithCommissionListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, SerchIn, Department, bWithVat, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in the Completed event args. It is also the key that
        ''' CancelAsync(userState) uses to cancel this particular call, so give each concurrent call
        ''' its own object.
        ''' </summary>
        Public Overloads Sub ProductPriceWithCommissionListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal SerchIn As String, ByVal Department As Integer, ByVal bWithVat As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first async call and reused afterwards.
            ' Every later call of this operation on the same instance shares one callback, so
            ' concurrent calls are told apart only by userState.
            If (Me.ProductPriceWithCommissionListOperationCompleted Is Nothing) Then
                ' Two threads may both find the field empty and both assign it. Each stores a
                ' delegate to the same method on the same instance, so either assignment works.
                Me.ProductPriceWithCommissionListOperationCompleted = AddressOf Me.OnProductPriceWithCommissionListOperationCompleted
            End If
            ' InvokeAsync returns at once, and the reply comes back later through the completion
            ' callback. The callback is posted through the synchronization context captured at
            ' this call, so a call started on a Windows Forms UI thread raises its Completed event
            ' on that thread. Handlers can then touch controls without Invoke.
            Me.InvokeAsync("ProductPriceWithCommissionList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, SerchIn, Department, bWithVat}, Me.ProductPriceWithCommissionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished ProductPriceWithCommissionListAsync call, through the cached
        ''' delegate. Results from every pending call of this operation reach subscribers only
        ''' through this method.
        ''' </summary>
        Private Sub OnProductPriceWithCommissionListOperationCompleted(ByVal arg As Object)
            ' The event args are built only when a handler is attached. With no subscriber, the
            ' call's result, error or cancellation is dropped silently.
            If (Not (Me.ProductPriceWithCommissionListCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes InvokeCompletedEventArgs to this callback, so the cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are passed on unchanged. On failure Error is set
                ' and no usable result exists, so handlers check Error and Cancelled before
                ' reading the result.
                RaiseEvent ProductPriceWithCommissionListCompleted(Me, New ProductPriceWithCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Example: ProductListForGlobalID(5, dealerCode) sends a ProductListForGlobalID element
        ''' that holds an iGlobalProductID child with 5 and a strDealerCode child. The action URI
        ''' ends in the same operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForGlobalID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListForGlobalID(ByVal iGlobalProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two values go to two parameters, in signature order: iGlobalProductID, then
            ' strDealerCode.
            Dim results() As Object = Me.Invoke("ProductListForGlobalID", New Object() {iGlobalProductID, strDealerCode})
            ' The serializer builds this DataSet from the reply, so it belongs to the caller, and
            ' changing it has no effect on the proxy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Like the other shortcuts in this class, it forwards both values unchanged to the full
        ''' overload and adds no user state.
        ''' </summary>
        Public Overloads Sub ProductListForGlobalIDAsync(ByVal iGlobalProductID As Integer, ByVal strDealerCode As String)
            Me.ProductListForGlobalIDAsync(iGlobalProductID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductListForGlobalIDAsync(ByVal iGlobalProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own cached delegate field. The first async call of
            ' ProductListForGlobalID creates this one, even if other operations have already
            ' created theirs.
            If (Me.ProductListForGlobalIDOperationCompleted Is Nothing) Then
                Me.ProductListForGlobalIDOperationCompleted = AddressOf Me.OnProductListForGlobalIDOperationCompleted
            End If
            ' The Integer and the String are placed in a new array on each call. Changing the
            ' caller's variables afterwards cannot alter a request that has already started.
            Me.InvokeAsync("ProductListForGlobalID", New Object() {iGlobalProductID, strDealerCode}, Me.ProductListForGlobalIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductListForGlobalIDAsync. It works like the other completion
        ''' handlers and differs only in the event it raises and the args type it builds.
        ''' </summary>
        Private Sub OnProductListForGlobalIDOperationCompleted(ByVal arg As Object)
            ' The test reads the backing field that Visual Basic creates for the
            ' ProductListForGlobalIDCompleted event. That field is Nothing while no handler is
            ' attached.
            If (Not (Me.ProductListForGlobalIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry this call's userState. A handler shared by several pending
                ' ProductListForGlobalID calls can use it to pick out the reply it wants.
                RaiseEvent ProductListForGlobalIDCompleted(Me, New ProductListForGlobalIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The IDs travel as one String element named GlobalProductIDList, not as repeated
        ''' elements. This proxy neither splits the string nor checks its format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForGlobalListID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListForGlobalListID(ByVal GlobalProductIDList As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' An empty or Nothing list is not checked here before the request goes out. The string
            ' is sent exactly as the caller gave it.
            Dim results() As Object = Me.Invoke("ProductListForGlobalListID", New Object() {GlobalProductIDList, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductListForGlobalListIDAsync(ByVal GlobalProductIDList As String, ByVal strDealerCode As String)
            ' Forwards the list string and then the dealer code, in that order, with Nothing as
            ' userState.
            Me.ProductListForGlobalListIDAsync(GlobalProductIDList, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The list string is captured in the argument array when the call starts. Strings cannot
        ''' change, so the request sends exactly the list given here.
        ''' </summary>
        Public Overloads Sub ProductListForGlobalListIDAsync(ByVal GlobalProductIDList As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductListForGlobalListIDOperationCompleted Is Nothing) Then
                Me.ProductListForGlobalListIDOperationCompleted = AddressOf Me.OnProductListForGlobalListIDOperationCompleted
            End If
            Me.InvokeAsync("ProductListForGlobalListID", New Object() {GlobalProductIDList, strDealerCode}, Me.ProductListForGlobalListIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductListForGlobalListIDAsync, reached through the delegate cached
        ''' in ProductListForGlobalListIDOperationCompleted.
        ''' </summary>
        Private Sub OnProductListForGlobalListIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductListForGlobalListIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductListForGlobalListIDCompleted(Me, New ProductListForGlobalListIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI, the request element and the operation name all use the spelling
        ''' Syncronising, while the parameter, and so its child element, is spelled
        ''' iSynchronisingID. These are separate names in the message, so changing either spelling
        ''' on one side alone breaks the match with the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForSyncronisingID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListForSyncronisingID(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name string keeps its exact spelling. Invoke looks the method up by
            ' this name, so it must stay identical to the function name and the action URI above.
            Dim results() As Object = Me.Invoke("ProductListForSyncronisingID", New Object() {iSynchronisingID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductListForSyncronisingIDAsync(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String)
            Me.ProductListForSyncronisingIDAsync(iSynchronisingID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductListForSyncronisingIDAsync(ByVal iSynchronisingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductListForSyncronisingIDOperationCompleted Is Nothing) Then
                Me.ProductListForSyncronisingIDOperationCompleted = AddressOf Me.OnProductListForSyncronisingIDOperationCompleted
            End If
            ' The ID and the dealer code go into a new two-slot array in the same order as in the
            ' synchronous ProductListForSyncronisingID.
            Me.InvokeAsync("ProductListForSyncronisingID", New Object() {iSynchronisingID, strDealerCode}, Me.ProductListForSyncronisingIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductListForSyncronisingIDAsync. It raises its event only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnProductListForSyncronisingIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductListForSyncronisingIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A separate args class is built for this operation,
                ' ProductListForSyncronisingIDCompletedEventArgs, from the same four values the
                ' other completion paths use.
                RaiseEvent ProductListForSyncronisingIDCompleted(Me, New ProductListForSyncronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductListwithLookupData keeps its lowercase "with" in the action URI, the element name
        ''' and the Invoke string alike. XML names are case-sensitive, so a change in casing on one
        ''' side alone stops the names from matching.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListwithLookupData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListwithLookupData(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments are matched by position: iProductID, then strDealerCode.
            Dim results() As Object = Me.Invoke("ProductListwithLookupData", New Object() {iProductID, strDealerCode})
            ' The whole DataSet comes back as one object. This proxy does not look at the tables
            ' inside it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductListwithLookupDataAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.ProductListwithLookupDataAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload uses its own delegate field, ProductListwithLookupDataOperationCompleted,
        ''' so its completions reach only ProductListwithLookupDataCompleted.
        ''' </summary>
        Public Overloads Sub ProductListwithLookupDataAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductListwithLookupDataOperationCompleted Is Nothing) Then
                Me.ProductListwithLookupDataOperationCompleted = AddressOf Me.OnProductListwithLookupDataOperationCompleted
            End If
            ' The request values are captured now: iProductID as a boxed Integer and strDealerCode
            ' as a String that cannot change.
            Me.InvokeAsync("ProductListwithLookupData", New Object() {iProductID, strDealerCode}, Me.ProductListwithLookupDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductListwithLookupDataAsync, called once per finished request.
        ''' </summary>
        Private Sub OnProductListwithLookupDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductListwithLookupDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductListwithLookupDataCompleted(Me, New ProductListwithLookupDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Example: AttributeListForProduct(3, 7, 1, dealerCode) sends iAttributeID 3,
        ''' iAttributeCategoryID 7 and iIsTariff 1. iIsTariff is an Integer, so it is sent as a
        ''' number, not as true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeListForProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttributeListForProduct(ByVal iAttributeID As Integer, ByVal iAttributeCategoryID As Integer, ByVal iIsTariff As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array must keep iAttributeID, iAttributeCategoryID, iIsTariff and strDealerCode
            ' in that order, so that each value lines up with its parameter.
            Dim results() As Object = Me.Invoke("AttributeListForProduct", New Object() {iAttributeID, iAttributeCategoryID, iIsTariff, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all four values in signature order and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub AttributeListForProductAsync(ByVal iAttributeID As Integer, ByVal iAttributeCategoryID As Integer, ByVal iIsTariff As Integer, ByVal strDealerCode As String)
            Me.AttributeListForProductAsync(iAttributeID, iAttributeCategoryID, iIsTariff, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload passes the four values, the cached delegate and the caller's userState to
        ''' InvokeAsync. It returns before any reply arrives.
        ''' </summary>
        Public Overloads Sub AttributeListForProductAsync(ByVal iAttributeID As Integer, ByVal iAttributeCategoryID As Integer, ByVal iIsTariff As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AttributeListForProductOperationCompleted Is Nothing) Then
                Me.AttributeListForProductOperationCompleted = AddressOf Me.OnAttributeListForProductOperationCompleted
            End If
            Me.InvokeAsync("AttributeListForProduct", New Object() {iAttributeID, iAttributeCategoryID, iIsTariff, strDealerCode}, Me.AttributeListForProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AttributeListForProductAsync, reached through its cached delegate.
        ''' </summary>
        Private Sub OnAttributeListForProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.AttributeListForProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed to the args object whole. Reading the DataSet out of
                ' it is left to AttributeListForProductCompletedEventArgs.
                RaiseEvent AttributeListForProductCompleted(Me, New AttributeListForProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other Integer parameters here, ProductTypeID has no "i" prefix. That exact
        ''' name becomes the child element the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeListForProductType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttributeListForProductType(ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments are matched by position: ProductTypeID, then strDealerCode.
            Dim results() As Object = Me.Invoke("AttributeListForProductType", New Object() {ProductTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AttributeListForProductTypeAsync(ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            Me.AttributeListForProductTypeAsync(ProductTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AttributeListForProductTypeAsync(ByVal ProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AttributeListForProductTypeOperationCompleted Is Nothing) Then
                Me.AttributeListForProductTypeOperationCompleted = AddressOf Me.OnAttributeListForProductTypeOperationCompleted
            End If
            ' The request is started with the type ID and the dealer code. For this overload, the
            ' Completed event is the only way the result reaches the caller.
            Me.InvokeAsync("AttributeListForProductType", New Object() {ProductTypeID, strDealerCode}, Me.AttributeListForProductTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AttributeListForProductTypeAsync.
        ''' </summary>
        Private Sub OnAttributeListForProductTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.AttributeListForProductTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed on, not thrown. A failed AttributeListForProductType call is
                ' seen only by a handler that checks Error.
                RaiseEvent AttributeListForProductTypeCompleted(Me, New AttributeListForProductTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductSave sends a DataSet and receives one back. The first goes out as XML inside the
        ''' dsChanges element, and the second is rebuilt from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the service answers, so this thread cannot change dsChanges
            ' while the request is being serialized.
            Dim results() As Object = Me.Invoke("ProductSave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a separate object built from the reply, and dsChanges is not
            ' updated in place. Callers that want the state the service sent back must read this
            ' return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Like the synchronous ProductSave, this shortcut sends the same DataSet reference rather
        ''' than a copy, and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSaveOperationCompleted Is Nothing) Then
                Me.ProductSaveOperationCompleted = AddressOf Me.OnProductSaveOperationCompleted
            End If
            ' The DataSet object itself is captured in the argument array and serialized later, on
            ' the request thread. Changing dsChanges before the call completes can alter what is
            ' sent.
            Me.InvokeAsync("ProductSave", New Object() {dsChanges, strDealerCode}, Me.ProductSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductSaveAsync. Any DataSet the service returns reaches handlers
        ''' only through ProductSaveCompletedEventArgs.
        ''' </summary>
        Private Sub OnProductSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSaveCompleted(Me, New ProductSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Example: ProductListForAddOn(10, aDate, 2, 4, dealerCode) sends ProductID 10, the date,
        ''' CountryID 2 and iSiteID 4. CountryID and iSiteID are both Integers, so swapping them
        ''' would still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListForAddOn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListForAddOn(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal CountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The XML serializer writes EffectiveDate as a date-time value, and the Date's Kind
            ' can affect whether a time-zone offset is written with it.
            Dim results() As Object = Me.Invoke("ProductListForAddOn", New Object() {ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes the five values on in signature order, with no user state.
        ''' </summary>
        Public Overloads Sub ProductListForAddOnAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal CountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.ProductListForAddOnAsync(ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductListForAddOnAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal CountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductListForAddOnOperationCompleted Is Nothing) Then
                Me.ProductListForAddOnOperationCompleted = AddressOf Me.OnProductListForAddOnOperationCompleted
            End If
            ' The argument order here must match the synchronous ProductListForAddOn call:
            ' ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode.
            Me.InvokeAsync("ProductListForAddOn", New Object() {ProductID, EffectiveDate, CountryID, iSiteID, strDealerCode}, Me.ProductListForAddOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductListForAddOnAsync.
        ''' </summary>
        Private Sub OnProductListForAddOnOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductListForAddOnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call was stopped through CancelAsync with its userState, Cancelled is
                ' true and handlers get no result.
                RaiseEvent ProductListForAddOnCompleted(Me, New ProductListForAddOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductSaveFromAddOn differs from ProductSave by the extra iSiteID. It sits between
        ''' dsChanges and strDealerCode, both in the signature and in the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSaveFromAddOn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSaveFromAddOn(ByVal dsChanges As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array order must match the signature: dsChanges, iSiteID,
            ' strDealerCode.
            Dim results() As Object = Me.Invoke("ProductSaveFromAddOn", New Object() {dsChanges, iSiteID, strDealerCode})
            ' The reply DataSet is a new object, and dsChanges is not replaced by it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards dsChanges, iSiteID and the dealer code, and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSaveFromAddOnAsync(ByVal dsChanges As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.ProductSaveFromAddOnAsync(dsChanges, iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductSaveFromAddOnAsync(ByVal dsChanges As System.Data.DataSet, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSaveFromAddOnOperationCompleted Is Nothing) Then
                Me.ProductSaveFromAddOnOperationCompleted = AddressOf Me.OnProductSaveFromAddOnOperationCompleted
            End If
            ' dsChanges is serialized after this method returns, so it should not be modified
            ' until ProductSaveFromAddOnCompleted fires.
            Me.InvokeAsync("ProductSaveFromAddOn", New Object() {dsChanges, iSiteID, strDealerCode}, Me.ProductSaveFromAddOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductSaveFromAddOnAsync.
        ''' </summary>
        Private Sub OnProductSaveFromAddOnOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSaveFromAddOnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed on whole, and this handler does not look inside it.
                RaiseEvent ProductSaveFromAddOnCompleted(Me, New ProductSaveFromAddOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations here, this one returns an Integer instead of a DataSet. The
        ''' rest of the message shape is the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductsSaveByCategory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductsSaveByCategory(ByVal iProductCategoryID As Integer, ByVal iReplenishingFormulaID As Integer, ByVal iUpdatedEmployeeID As Integer, ByVal dtUpdatedDate As Date, ByVal strDealerCode As String) As Integer
            ' iUpdatedEmployeeID and dtUpdatedDate are sent as given. The proxy does not fill in
            ' the current user or the current time.
            Dim results() As Object = Me.Invoke("ProductsSaveByCategory", New Object() {iProductCategoryID, iReplenishingFormulaID, iUpdatedEmployeeID, dtUpdatedDate, strDealerCode})
            ' The return value arrives as Object in slot 0. If that slot holds Nothing, CType to
            ' Integer gives 0 instead of throwing, so the caller sees the same 0 as a real zero
            ' result.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards the five values unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductsSaveByCategoryAsync(ByVal iProductCategoryID As Integer, ByVal iReplenishingFormulaID As Integer, ByVal iUpdatedEmployeeID As Integer, ByVal dtUpdatedDate As Date, ByVal strDealerCode As String)
            Me.ProductsSaveByCategoryAsync(iProductCategoryID, iReplenishingFormulaID, iUpdatedEmployeeID, dtUpdatedDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductsSaveByCategoryAsync(ByVal iProductCategoryID As Integer, ByVal iReplenishingFormulaID As Integer, ByVal iUpdatedEmployeeID As Integer, ByVal dtUpdatedDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductsSaveByCategoryOperationCompleted Is Nothing) Then
                Me.ProductsSaveByCategoryOperationCompleted = AddressOf Me.OnProductsSaveByCategoryOperationCompleted
            End If
            ' The argument order must match the synchronous call. The Integer result reaches the
            ' handler through the event args, not through CType here.
            Me.InvokeAsync("ProductsSaveByCategory", New Object() {iProductCategoryID, iReplenishingFormulaID, iUpdatedEmployeeID, dtUpdatedDate, strDealerCode}, Me.ProductsSaveByCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductsSaveByCategoryAsync, called once for each finished call
        ''' through its own cached delegate.
        ''' </summary>
        Private Sub OnProductsSaveByCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductsSaveByCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductsSaveByCategoryCompleted(Me, New ProductsSaveByCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Example: ProductAttributeList(42, dealerCode) sends a ProductAttributeList element with
        ''' an iProductID child holding 42 and a strDealerCode child. These names match this
        ''' signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductAttributeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductAttributeList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments are matched by position: iProductID, then strDealerCode.
            Dim results() As Object = Me.Invoke("ProductAttributeList", New Object() {iProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductAttributeListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards iProductID and the dealer code, then Nothing as userState.
            Me.ProductAttributeListAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the other full overloads: create the delegate on first use,
        ''' then start the request and return.
        ''' </summary>
        Public Overloads Sub ProductAttributeListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductAttributeListOperationCompleted Is Nothing) Then
                Me.ProductAttributeListOperationCompleted = AddressOf Me.OnProductAttributeListOperationCompleted
            End If
            ' The two values go into a new array for each call, and the delegate and userState are
            ' passed with them to InvokeAsync.
            Me.InvokeAsync("ProductAttributeList", New Object() {iProductID, strDealerCode}, Me.ProductAttributeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductAttributeListAsync. It raises ProductAttributeListCompleted
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnProductAttributeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductAttributeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductAttributeListCompleted(Me, New ProductAttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
