' Client for a SOAP stock service that offers each remote operation (product lists, suppliers,
' trackable items, inventory, formats, categories, departments, templates, images and bulk
' imports) both as a blocking function and as an event-based asynchronous pair. A blocking call
' packs its arguments into an object array in declared order, passes it to the base protocol's
' Invoke under the operation name, and casts the first returned element to the reply type. An
' asynchronous call caches one completion delegate per operation on first use and passes it to
' InvokeAsync with an optional caller token. Its callback wraps the base completion data into
' operation-specific event arguments, but only when a handler is attached. The endpoint comes from
' application settings at construction. A private flag links the shadowed Url and
' UseDefaultCredentials properties, so that moving away from a local high-port endpoint drops
' default credentials unless the caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsStockAPI
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding that every operation below belongs to. The
    ''' XmlInclude registers ModelBase with the serializer so values of that type can be written and
    ''' read where a more general type is declared in a message. DebuggerStepThrough makes the
    ''' debugger step over these members, and the designer category keeps the class opening in the
    ''' code editor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="StockServiceSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlInclude(GetType(ModelBase))>  _
    Public Class StockService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each SendOrPostCallback field like this one caches the completion delegate for one
        ''' operation. It stays Nothing until that operation's first asynchronous call and is then
        ''' reused for every later call on the same instance.
        ''' </summary>
        Private ProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductListWithStockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductSupplierListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemBatchListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InventorySelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableFormatListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableFormatSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableFormatDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductDepartmentListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductTemplateDataSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationProductImageListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ManufacturerImportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductDepartmentImportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductCategoryImportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductImportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductImportWithCompressionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Once True, the Url setter never changes the credential mode on its own. The constructor
        ''' sets it True for a non-local endpoint, and any caller assignment to
        ''' UseDefaultCredentials also sets it True. It is False only after the constructor has
        ''' switched default credentials on for a local endpoint.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the protocol's URL and credential state exist
            ' before they are assigned below.
            MyBase.New
            ' Assigning through the shadowed Url rather than MyBase.Url runs the setter's
            ' credential check before the configured endpoint is stored, so the same rule applies
            ' here as for later changes.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsStockAPI_StockService
            ' A configured endpoint on localhost with a port of 1024 or above gets default
            ' credentials switched on; any other endpoint keeps the base protocol's default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which marks the choice as explicit; the
                ' next line resets that mark.
                Me.UseDefaultCredentials = true
                ' The flag is reset after the assignment to record that default credentials were
                ' enabled automatically, not by a caller, so a later move to a remote endpoint may
                ' turn them off again. Swapping this line with the one above would leave the flag
                ' True and block that.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' The flag is set True even though no credential value was assigned, so for an
                ' instance that starts on a remote endpoint the Url setter never changes
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so each assignment can adjust default credentials before the new
        ''' address is stored; reads return the base value unchanged.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current endpoint is local, default
                ' credentials were switched on automatically, and the new endpoint is not local.
                ' For example, moving from localhost on port 8080 to a remote host turns default
                ' credentials off, while moving from localhost port 8080 to localhost port 9090
                ' leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing MyBase.UseDefaultCredentials bypasses the shadowed setter, so the
                    ' flag stays False; going through Me would record the change as a caller's
                    ' choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored only after the check, because the check compares the old
                ' endpoint read from MyBase.Url with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller is remembered and protected
        ''' from the Url setter from then on.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes straight to the base protocol; only the bookkeeping on the next
                ' line differs from the base property.
                MyBase.UseDefaultCredentials = value
                ' Even assigning the value it already had counts as explicit, and nothing in this
                ' class sets the flag back to False after construction.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ProductListCompleted As ProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationProductListCompleted As ApplicationProductListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductListWithStockCompleted As ProductListWithStockCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSupplierListCompleted As ProductSupplierListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSelectCompleted As ProductSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSaveCompleted As ProductSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListCompleted As TrackableItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemSelectCompleted As TrackableItemSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemBatchListCompleted As TrackableItemBatchListCompletedEventHandler
        
        '''<remarks/>
        Public Event InventorySelectCompleted As InventorySelectCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableFormatListCompleted As TrackableFormatListCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableFormatSaveCompleted As TrackableFormatSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableFormatDeleteCompleted As TrackableFormatDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCategoryListCompleted As ProductCategoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDepartmentListCompleted As ProductDepartmentListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductTemplateDataSelectCompleted As ProductTemplateDataSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationProductImageListCompleted As ApplicationProductImageListCompletedEventHandler
        
        '''<remarks/>
        Public Event ManufacturerImportCompleted As ManufacturerImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDepartmentImportCompleted As ProductDepartmentImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCategoryImportCompleted As ProductCategoryImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductImportCompleted As ProductImportCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductImportWithCompressionCompleted As ProductImportWithCompressionCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductList(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProduct
            ' Invoke looks up this operation's SOAP metadata by name, so the string must match the
            ' function's own name. The array must follow the parameter order, because its items
            ' are serialized positionally into the wrapped request element. A SOAP fault or
            ' transport failure surfaces as an exception from Invoke, and no value is returned.
            Dim results() As Object = Me.Invoke("ProductList", New Object() {pSearchParams, pAuthentication})
            ' With a wrapped operation that has one return value, the reply sits at index 0; CType
            ' narrows it to the declared reply type, and a reply of another type fails at run
            ' time.
            Return CType(results(0),BusinessObjectOutOfProduct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductListAsync(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication)
            ' The short overload forwards Nothing as the token, so completions of calls started
            ' this way carry no user state to tell them apart, and CancelAsync has no distinct
            ' token for them.
            Me.ProductListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductListAsync(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The delegate is created on first use and stored, so every later asynchronous
            ' ProductList call on this instance shares it.
            If (Me.ProductListOperationCompleted Is Nothing) Then
                Me.ProductListOperationCompleted = AddressOf Me.OnProductListOperationCompleted
            End If
            ' InvokeAsync returns at once. The cached callback runs when a reply, a fault or a
            ' cancellation arrives, and userState travels back unchanged in the completion data.
            Me.InvokeAsync("ProductList", New Object() {pSearchParams, pAuthentication}, Me.ProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductListOperationCompleted(ByVal arg As Object)
            ' ProductListCompletedEvent is the backing field Visual Basic creates for the event.
            ' Testing it skips the cast and the allocation when no handler is attached, so such a
            ' completion is dropped without notice.
            If (Not (Me.ProductListCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object because SendOrPostCallback takes Object;
                ' the cast restores the InvokeCompletedEventArgs the base protocol supplied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments in
                ' that order, so a handler should check Error and Cancelled before reading the
                ' result.
                RaiseEvent ProductListCompleted(Me, New ProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplicationProductList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationProductList(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfApplicationProduct
            ' Takes the same ProductSearchParam as ProductList, but the reply is read as
            ' BusinessObjectOutOfApplicationProduct, so one search object can be sent to either
            ' operation with different result types.
            Dim results() As Object = Me.Invoke("ApplicationProductList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfApplicationProduct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationProductListAsync(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards to the three-argument overload, so the delegate caching below is shared by
            ' both overloads.
            Me.ApplicationProductListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationProductListAsync(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ApplicationProductListOperationCompleted Is Nothing) Then
                ' The first asynchronous ApplicationProductList call, from either overload, is the
                ' one that allocates this delegate.
                Me.ApplicationProductListOperationCompleted = AddressOf Me.OnApplicationProductListOperationCompleted
            End If
            ' When more than one call may be pending, give each its own userState so handlers and
            ' CancelAsync can tell them apart.
            Me.InvokeAsync("ApplicationProductList", New Object() {pSearchParams, pAuthentication}, Me.ApplicationProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationProductListOperationCompleted(ByVal arg As Object)
            ' With no handler on ApplicationProductListCompleted, the reply is discarded after it
            ' arrives.
            If (Not (Me.ApplicationProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The callback is posted through the synchronization context captured when
                ' InvokeAsync was called, so a call started on a UI thread raises this event back
                ' on that thread.
                RaiseEvent ApplicationProductListCompleted(Me, New ApplicationProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductListWithStock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListWithStock(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProduct
            ' The request has the same shape as ProductList and the reply is the same
            ' BusinessObjectOutOfProduct type; only the operation name sent to the server differs.
            Dim results() As Object = Me.Invoke("ProductListWithStock", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProduct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductListWithStockAsync(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication)
            Me.ProductListWithStockAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductListWithStockAsync(ByVal pSearchParams As ProductSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Each operation owns its own cached delegate, so filling this field does not touch
            ' the one used by ProductList.
            If (Me.ProductListWithStockOperationCompleted Is Nothing) Then
                Me.ProductListWithStockOperationCompleted = AddressOf Me.OnProductListWithStockOperationCompleted
            End If
            Me.InvokeAsync("ProductListWithStock", New Object() {pSearchParams, pAuthentication}, Me.ProductListWithStockOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductListWithStockOperationCompleted(ByVal arg As Object)
            ' A missing handler here means the stock-list reply is lost, even if
            ' ProductListCompleted has subscribers.
            If (Not (Me.ProductListWithStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' These arguments wrap the same reply type as ProductListCompletedEventArgs, yet
                ' the two events stay separate, so a handler on one never sees replies meant for
                ' the other.
                RaiseEvent ProductListWithStockCompleted(Me, New ProductListWithStockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductSupplierList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierList(ByVal pProduct As Product, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSupplier
            ' Unlike the list calls, this one sends a single Product instead of search parameters
            ' and reads the reply as BusinessObjectOutOfSupplier.
            Dim results() As Object = Me.Invoke("ProductSupplierList", New Object() {pProduct, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfSupplier)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierListAsync(ByVal pProduct As Product, ByVal pAuthentication As Authentication)
            ' Passing Nothing as state here matches the other short overloads; only the
            ' three-argument form lets the caller attach a token.
            Me.ProductSupplierListAsync(pProduct, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierListAsync(ByVal pProduct As Product, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductSupplierListOperationCompleted Is Nothing) Then
                Me.ProductSupplierListOperationCompleted = AddressOf Me.OnProductSupplierListOperationCompleted
            End If
            ' The Product goes first and the authentication second, in the same order as the
            ' function's parameters, since Invoke and InvokeAsync match them by position.
            Me.InvokeAsync("ProductSupplierList", New Object() {pProduct, pAuthentication}, Me.ProductSupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the supplier reply wrapped with the same error, cancellation
                ' and state values the base protocol reported.
                RaiseEvent ProductSupplierListCompleted(Me, New ProductSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSelect(ByVal pProducts() As Product, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProduct
            ' pProducts is an array, so the request carries a repeated list of Product elements,
            ' while the reply is a single BusinessObjectOutOfProduct for the whole batch rather
            ' than one result per entry.
            Dim results() As Object = Me.Invoke("ProductSelect", New Object() {pProducts, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProduct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSelectAsync(ByVal pProducts() As Product, ByVal pAuthentication As Authentication)
            Me.ProductSelectAsync(pProducts, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSelectAsync(ByVal pProducts() As Product, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The cached delegate is created lazily like the others, so an instance that only ever
            ' calls ProductSelect synchronously never allocates it.
            If (Me.ProductSelectOperationCompleted Is Nothing) Then
                Me.ProductSelectOperationCompleted = AddressOf Me.OnProductSelectOperationCompleted
            End If
            ' The array is passed by reference into the argument list.
            Me.InvokeAsync("ProductSelect", New Object() {pProducts, pAuthentication}, Me.ProductSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ProductSelectCompleted is raised once per call, whatever the number of products
                ' sent.
                RaiseEvent ProductSelectCompleted(Me, New ProductSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSave(ByVal pProduct As Product, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProduct
            ' ProductSave reads its reply with the same BusinessObjectOutOfProduct type used by
            ' the searches, so result handling written for a search can be reused after a save.
            Dim results() As Object = Me.Invoke("ProductSave", New Object() {pProduct, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProduct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSaveAsync(ByVal pProduct As Product, ByVal pAuthentication As Authentication)
            Me.ProductSaveAsync(pProduct, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSaveAsync(ByVal pProduct As Product, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductSaveOperationCompleted Is Nothing) Then
                Me.ProductSaveOperationCompleted = AddressOf Me.OnProductSaveOperationCompleted
            End If
            ' An asynchronous save gives no return value at the call site; the outcome is known
            ' only when ProductSaveCompleted fires, and only if a handler is attached.
            Me.InvokeAsync("ProductSave", New Object() {pProduct, pAuthentication}, Me.ProductSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error from a failed save reaches the handler through the Error value, not as
                ' a thrown exception, because the asynchronous path does not throw to the caller.
                RaiseEvent ProductSaveCompleted(Me, New ProductSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrackableItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemList(ByVal pSearchParams As TrackableItemSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfTrackableItem
            ' Searches with TrackableItemSearchParam. The reply type
            ' BusinessObjectOutOfTrackableItem is shared with TrackableItemSelect and
            ' TrackableItemBatchList, so one handler method can process all three.
            Dim results() As Object = Me.Invoke("TrackableItemList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfTrackableItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableItemListAsync(ByVal pSearchParams As TrackableItemSearchParam, ByVal pAuthentication As Authentication)
            Me.TrackableItemListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableItemListAsync(ByVal pSearchParams As TrackableItemSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Same lazy delegate pattern; the field stays Nothing until the first asynchronous
            ' TrackableItemList call.
            If (Me.TrackableItemListOperationCompleted Is Nothing) Then
                Me.TrackableItemListOperationCompleted = AddressOf Me.OnTrackableItemListOperationCompleted
            End If
            ' The search parameters and authentication are placed in the same positions as in the
            ' blocking TrackableItemList call.
            Me.InvokeAsync("TrackableItemList", New Object() {pSearchParams, pAuthentication}, Me.TrackableItemListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments for this event are built only after the subscriber check
                ' above passes.
                RaiseEvent TrackableItemListCompleted(Me, New TrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrackableItemSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemSelect(ByVal pTrackableItem As TrackableItem, ByVal pAuthentication As Authentication) As BusinessObjectOutOfTrackableItem
            ' Sends one TrackableItem rather than search parameters; the reply uses the same type
            ' as the trackable item list calls.
            Dim results() As Object = Me.Invoke("TrackableItemSelect", New Object() {pTrackableItem, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfTrackableItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableItemSelectAsync(ByVal pTrackableItem As TrackableItem, ByVal pAuthentication As Authentication)
            Me.TrackableItemSelectAsync(pTrackableItem, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableItemSelectAsync(ByVal pTrackableItem As TrackableItem, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.TrackableItemSelectOperationCompleted Is Nothing) Then
                Me.TrackableItemSelectOperationCompleted = AddressOf Me.OnTrackableItemSelectOperationCompleted
            End If
            ' userState is not sent to the server; it stays on the client and returns only through
            ' the completion data.
            Me.InvokeAsync("TrackableItemSelect", New Object() {pTrackableItem, pAuthentication}, Me.TrackableItemSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemSelectOperationCompleted(ByVal arg As Object)
            ' TrackableItemSelectCompleted is a separate event from TrackableItemListCompleted
            ' even though both carry the same reply type.
            If (Not (Me.TrackableItemSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemSelectCompleted(Me, New TrackableItemSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrackableItemBatchList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemBatchList(ByVal pSearchParams As TrackableItemBatchSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfTrackableItem
            ' Takes a TrackableItemBatchSearchParam, a different request type from
            ' TrackableItemList, but reads the reply as the same BusinessObjectOutOfTrackableItem.
            Dim results() As Object = Me.Invoke("TrackableItemBatchList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfTrackableItem)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableItemBatchListAsync(ByVal pSearchParams As TrackableItemBatchSearchParam, ByVal pAuthentication As Authentication)
            Me.TrackableItemBatchListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableItemBatchListAsync(ByVal pSearchParams As TrackableItemBatchSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.TrackableItemBatchListOperationCompleted Is Nothing) Then
                Me.TrackableItemBatchListOperationCompleted = AddressOf Me.OnTrackableItemBatchListOperationCompleted
            End If
            ' A distinct operation name means the server receives a batch search, even though the
            ' reply is deserialized into the same type.
            Me.InvokeAsync("TrackableItemBatchList", New Object() {pSearchParams, pAuthentication}, Me.TrackableItemBatchListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemBatchListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemBatchListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers for batch searches subscribe to TrackableItemBatchListCompleted;
                ' subscribing to the plain list event does not catch these replies.
                RaiseEvent TrackableItemBatchListCompleted(Me, New TrackableItemBatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventorySelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventorySelect(ByVal pSearchParams As InventorySearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfInventory
            ' Despite its Select name, this operation takes InventorySearchParam search parameters
            ' like the list calls and returns BusinessObjectOutOfInventory.
            Dim results() As Object = Me.Invoke("InventorySelect", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfInventory)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InventorySelectAsync(ByVal pSearchParams As InventorySearchParam, ByVal pAuthentication As Authentication)
            Me.InventorySelectAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventorySelectAsync(ByVal pSearchParams As InventorySearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.InventorySelectOperationCompleted Is Nothing) Then
                Me.InventorySelectOperationCompleted = AddressOf Me.OnInventorySelectOperationCompleted
            End If
            ' As with the other operations, only the three-argument overload lets the caller
            ' attach a token for matching the inventory reply.
            Me.InvokeAsync("InventorySelect", New Object() {pSearchParams, pAuthentication}, Me.InventorySelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnInventorySelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventorySelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The inventory reply reaches handlers unchanged from the base protocol's results,
                ' with its error and cancellation state alongside it.
                RaiseEvent InventorySelectCompleted(Me, New InventorySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrackableFormatList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatList(ByVal pSearchParams As TrackableFormatSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfTrackableFormats
            ' Lists with TrackableFormatSearchParam; the reply type
            ' BusinessObjectOutOfTrackableFormats is also used by save and delete, which keeps the
            ' three format calls interchangeable for result handling.
            Dim results() As Object = Me.Invoke("TrackableFormatList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfTrackableFormats)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatListAsync(ByVal pSearchParams As TrackableFormatSearchParam, ByVal pAuthentication As Authentication)
            Me.TrackableFormatListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatListAsync(ByVal pSearchParams As TrackableFormatSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.TrackableFormatListOperationCompleted Is Nothing) Then
                Me.TrackableFormatListOperationCompleted = AddressOf Me.OnTrackableFormatListOperationCompleted
            End If
            ' The callback passed here is the cached delegate, so the same
            ' OnTrackableFormatListOperationCompleted method handles every pending list call.
            Me.InvokeAsync("TrackableFormatList", New Object() {pSearchParams, pAuthentication}, Me.TrackableFormatListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableFormatListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableFormatListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One event covers all pending format list calls, so a handler tells them apart
                ' only through UserState.
                RaiseEvent TrackableFormatListCompleted(Me, New TrackableFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrackableFormatSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatSave(ByVal pTrackableFormats As TrackableFormats, ByVal pAuthentication As Authentication) As BusinessObjectOutOfTrackableFormats
            ' Save sends the whole TrackableFormats object and reads back the same reply type as
            ' the format list.
            Dim results() As Object = Me.Invoke("TrackableFormatSave", New Object() {pTrackableFormats, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfTrackableFormats)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatSaveAsync(ByVal pTrackableFormats As TrackableFormats, ByVal pAuthentication As Authentication)
            Me.TrackableFormatSaveAsync(pTrackableFormats, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatSaveAsync(ByVal pTrackableFormats As TrackableFormats, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.TrackableFormatSaveOperationCompleted Is Nothing) Then
                Me.TrackableFormatSaveOperationCompleted = AddressOf Me.OnTrackableFormatSaveOperationCompleted
            End If
            ' The object is handed over with the authentication as the second argument, matching
            ' the blocking TrackableFormatSave.
            Me.InvokeAsync("TrackableFormatSave", New Object() {pTrackableFormats, pAuthentication}, Me.TrackableFormatSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableFormatSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableFormatSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The save outcome, including any error, is known only inside this event when the
                ' call is made asynchronously.
                RaiseEvent TrackableFormatSaveCompleted(Me, New TrackableFormatSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrackableFormatDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatDelete(ByVal pTrackableFormats As TrackableFormats, ByVal pAuthentication As Authentication) As BusinessObjectOutOfTrackableFormats
            ' Delete also sends the whole TrackableFormats object, not just a key, and reads back
            ' the same reply type as list and save.
            Dim results() As Object = Me.Invoke("TrackableFormatDelete", New Object() {pTrackableFormats, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfTrackableFormats)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatDeleteAsync(ByVal pTrackableFormats As TrackableFormats, ByVal pAuthentication As Authentication)
            Me.TrackableFormatDeleteAsync(pTrackableFormats, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableFormatDeleteAsync(ByVal pTrackableFormats As TrackableFormats, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.TrackableFormatDeleteOperationCompleted Is Nothing) Then
                Me.TrackableFormatDeleteOperationCompleted = AddressOf Me.OnTrackableFormatDeleteOperationCompleted
            End If
            ' Cancelling a pending delete with CancelAsync needs the same userState given here.
            Me.InvokeAsync("TrackableFormatDelete", New Object() {pTrackableFormats, pAuthentication}, Me.TrackableFormatDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableFormatDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableFormatDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' TrackableFormatDeleteCompleted fires once per asynchronous delete, carrying the
                ' reply or the failure.
                RaiseEvent TrackableFormatDeleteCompleted(Me, New TrackableFormatDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryList(ByVal pSearchParams As ProductCategorySearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProductCategory
            ' Searches categories with ProductCategorySearchParam and reads the reply as
            ' BusinessObjectOutOfProductCategory.
            Dim results() As Object = Me.Invoke("ProductCategoryList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProductCategory)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryListAsync(ByVal pSearchParams As ProductCategorySearchParam, ByVal pAuthentication As Authentication)
            Me.ProductCategoryListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryListAsync(ByVal pSearchParams As ProductCategorySearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductCategoryListOperationCompleted Is Nothing) Then
                Me.ProductCategoryListOperationCompleted = AddressOf Me.OnProductCategoryListOperationCompleted
            End If
            ' As with every asynchronous call here, InvokeAsync is given the operation name as
            ' text, so it must stay in step with the function name ProductCategoryList.
            Me.InvokeAsync("ProductCategoryList", New Object() {pSearchParams, pAuthentication}, Me.ProductCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The category reply is only wrapped and raised when ProductCategoryListCompleted
                ' has at least one handler.
                RaiseEvent ProductCategoryListCompleted(Me, New ProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductDepartmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductDepartmentList(ByVal pSearchParams As ProductDepartmentSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProductDepartment
            ' Departments use their own search parameter type, ProductDepartmentSearchParam, and
            ' their own reply type.
            Dim results() As Object = Me.Invoke("ProductDepartmentList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProductDepartment)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDepartmentListAsync(ByVal pSearchParams As ProductDepartmentSearchParam, ByVal pAuthentication As Authentication)
            Me.ProductDepartmentListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDepartmentListAsync(ByVal pSearchParams As ProductDepartmentSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductDepartmentListOperationCompleted Is Nothing) Then
                Me.ProductDepartmentListOperationCompleted = AddressOf Me.OnProductDepartmentListOperationCompleted
            End If
            ' The delegate cached above is reused by every later asynchronous department search on
            ' this instance.
            Me.InvokeAsync("ProductDepartmentList", New Object() {pSearchParams, pAuthentication}, Me.ProductDepartmentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDepartmentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductDepartmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the department reply together with the caller's token from the
                ' three-argument overload, or Nothing when the short overload was used.
                RaiseEvent ProductDepartmentListCompleted(Me, New ProductDepartmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductTemplateDataSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductTemplateDataSelect(ByVal pSearchParams As ProductTemplateSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProductTemplate
            ' Takes ProductTemplateSearchParam and reads the reply as
            ' BusinessObjectOutOfProductTemplate; the same ProductTemplate type is the element
            ' type sent by ProductImport.
            Dim results() As Object = Me.Invoke("ProductTemplateDataSelect", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProductTemplate)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductTemplateDataSelectAsync(ByVal pSearchParams As ProductTemplateSearchParam, ByVal pAuthentication As Authentication)
            Me.ProductTemplateDataSelectAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductTemplateDataSelectAsync(ByVal pSearchParams As ProductTemplateSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductTemplateDataSelectOperationCompleted Is Nothing) Then
                Me.ProductTemplateDataSelectOperationCompleted = AddressOf Me.OnProductTemplateDataSelectOperationCompleted
            End If
            ' The template request is queued here with the cached callback and returns
            ' immediately.
            Me.InvokeAsync("ProductTemplateDataSelect", New Object() {pSearchParams, pAuthentication}, Me.ProductTemplateDataSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductTemplateDataSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductTemplateDataSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The template data reaches handlers inside the typed event arguments, not through
                ' a return value.
                RaiseEvent ProductTemplateDataSelectCompleted(Me, New ProductTemplateDataSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplicationProductImageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationProductImageList(ByVal pSearchParams As ProductImageSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProductImage
            ' Image lists use ProductImageSearchParam and read the reply as
            ' BusinessObjectOutOfProductImage.
            Dim results() As Object = Me.Invoke("ApplicationProductImageList", New Object() {pSearchParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfProductImage)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationProductImageListAsync(ByVal pSearchParams As ProductImageSearchParam, ByVal pAuthentication As Authentication)
            Me.ApplicationProductImageListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationProductImageListAsync(ByVal pSearchParams As ProductImageSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ApplicationProductImageListOperationCompleted Is Nothing) Then
                Me.ApplicationProductImageListOperationCompleted = AddressOf Me.OnApplicationProductImageListOperationCompleted
            End If
            ' No handling of the image data happens in this client beyond deserializing the reply
            ' into that type.
            Me.InvokeAsync("ApplicationProductImageList", New Object() {pSearchParams, pAuthentication}, Me.ApplicationProductImageListOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationProductImageListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationProductImageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers on ApplicationProductImageListCompleted receive the image reply or the
                ' error raised while fetching it.
                RaiseEvent ApplicationProductImageListCompleted(Me, New ApplicationProductImageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ManufacturerImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManufacturerImport(ByVal pManufacturerList() As Manufacturer, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfErrorResult
            ' Import calls send three values: the array of records, the integer pImportFileID, and
            ' the authentication. The integer is boxed into the argument array and the reply is
            ' read as BusinessObjectOutOfErrorResult, as for every import below.
            Dim results() As Object = Me.Invoke("ManufacturerImport", New Object() {pManufacturerList, pImportFileID, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfErrorResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ManufacturerImportAsync(ByVal pManufacturerList() As Manufacturer, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication)
            Me.ManufacturerImportAsync(pManufacturerList, pImportFileID, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ManufacturerImportAsync(ByVal pManufacturerList() As Manufacturer, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ManufacturerImportOperationCompleted Is Nothing) Then
                Me.ManufacturerImportOperationCompleted = AddressOf Me.OnManufacturerImportOperationCompleted
            End If
            ' The three values keep the same order in the asynchronous request as in the blocking
            ' ManufacturerImport.
            Me.InvokeAsync("ManufacturerImport", New Object() {pManufacturerList, pImportFileID, pAuthentication}, Me.ManufacturerImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnManufacturerImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManufacturerImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The import result, read as BusinessObjectOutOfErrorResult, is wrapped for
                ' handlers here.
                RaiseEvent ManufacturerImportCompleted(Me, New ManufacturerImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductDepartmentImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductDepartmentImport(ByVal pProductDepartmentList() As ProductDepartment, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfErrorResult
            ' Sends an array of ProductDepartment records together with the import file number and
            ' authentication.
            Dim results() As Object = Me.Invoke("ProductDepartmentImport", New Object() {pProductDepartmentList, pImportFileID, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfErrorResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDepartmentImportAsync(ByVal pProductDepartmentList() As ProductDepartment, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication)
            Me.ProductDepartmentImportAsync(pProductDepartmentList, pImportFileID, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDepartmentImportAsync(ByVal pProductDepartmentList() As ProductDepartment, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductDepartmentImportOperationCompleted Is Nothing) Then
                Me.ProductDepartmentImportOperationCompleted = AddressOf Me.OnProductDepartmentImportOperationCompleted
            End If
            ' pImportFileID is passed as given; no check on its value happens on the client.
            Me.InvokeAsync("ProductDepartmentImport", New Object() {pProductDepartmentList, pImportFileID, pAuthentication}, Me.ProductDepartmentImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDepartmentImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductDepartmentImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Department import completions raise only ProductDepartmentImportCompleted, even
                ' though every import shares the same reply type.
                RaiseEvent ProductDepartmentImportCompleted(Me, New ProductDepartmentImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductCategoryImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryImport(ByVal pProductCategoryList() As ProductCategory, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfErrorResult
            ' Sends an array of ProductCategory records; the reply type matches the other imports.
            Dim results() As Object = Me.Invoke("ProductCategoryImport", New Object() {pProductCategoryList, pImportFileID, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfErrorResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryImportAsync(ByVal pProductCategoryList() As ProductCategory, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication)
            Me.ProductCategoryImportAsync(pProductCategoryList, pImportFileID, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryImportAsync(ByVal pProductCategoryList() As ProductCategory, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductCategoryImportOperationCompleted Is Nothing) Then
                Me.ProductCategoryImportOperationCompleted = AddressOf Me.OnProductCategoryImportOperationCompleted
            End If
            ' The category array and import file number go in the order declared by
            ' ProductCategoryImport.
            Me.InvokeAsync("ProductCategoryImport", New Object() {pProductCategoryList, pImportFileID, pAuthentication}, Me.ProductCategoryImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers distinguish overlapping category imports only by the userState they
                ' supplied.
                RaiseEvent ProductCategoryImportCompleted(Me, New ProductCategoryImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductImport(ByVal pProductList() As ProductTemplate, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfErrorResult
            ' Sends the products as an array of ProductTemplate records, the same type that
            ' ProductTemplateDataSelect reads.
            Dim results() As Object = Me.Invoke("ProductImport", New Object() {pProductList, pImportFileID, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfErrorResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductImportAsync(ByVal pProductList() As ProductTemplate, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication)
            Me.ProductImportAsync(pProductList, pImportFileID, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductImportAsync(ByVal pProductList() As ProductTemplate, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductImportOperationCompleted Is Nothing) Then
                Me.ProductImportOperationCompleted = AddressOf Me.OnProductImportOperationCompleted
            End If
            ' Same argument order as the blocking ProductImport: records, import file number,
            ' authentication.
            Me.InvokeAsync("ProductImport", New Object() {pProductList, pImportFileID, pAuthentication}, Me.ProductImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The product import reply is wrapped for handlers only when
                ' ProductImportCompleted has a subscriber.
                RaiseEvent ProductImportCompleted(Me, New ProductImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductImportWithCompression", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductImportWithCompression(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal pProductList() As Byte, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfErrorResult
            ' The base64Binary attribute makes the byte array travel as base64 text in one element
            ' rather than as a list of separate byte elements. The bytes are sent exactly as
            ' given, and this client does no compression of its own.
            Dim results() As Object = Me.Invoke("ProductImportWithCompression", New Object() {pProductList, pImportFileID, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfErrorResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductImportWithCompressionAsync(ByVal pProductList() As Byte, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication)
            ' The asynchronous overloads carry no base64Binary attribute of their own; they reach
            ' the server through the same operation name as the function above.
            Me.ProductImportWithCompressionAsync(pProductList, pImportFileID, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductImportWithCompressionAsync(ByVal pProductList() As Byte, ByVal pImportFileID As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProductImportWithCompressionOperationCompleted Is Nothing) Then
                Me.ProductImportWithCompressionOperationCompleted = AddressOf Me.OnProductImportWithCompressionOperationCompleted
            End If
            ' The byte array goes in first, ahead of the import file number and authentication, as
            ' in the blocking call.
            Me.InvokeAsync("ProductImportWithCompression", New Object() {pProductList, pImportFileID, pAuthentication}, Me.ProductImportWithCompressionOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductImportWithCompressionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductImportWithCompressionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is reported through ProductImportWithCompressionCompleted, not
                ' ProductImportCompleted, so the two import paths need separate handlers.
                RaiseEvent ProductImportWithCompressionCompleted(Me, New ProductImportWithCompressionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows the base method and forwards the token unchanged, so the pending call that
            ' was started with that same userState is the one cancelled; calls started through a
            ' short overload have Nothing as their token.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a URL whose host name is localhost, compared without regard to
        ''' case, and whose port is 1024 or higher; the constructor and the Url setter both depend
        ''' on this test.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance, returns False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException,
            ' which then propagates out of the constructor or the Url setter that called this
            ' method.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' For example, host LOCALHOST on port 8080 gives True; localhost on default HTTP port
            ' 80 gives False because 80 is below 1024; a remote host on port 8080 gives False.
            ' Only the host name is compared, so a loopback IP address does not count.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other combination of host and port falls through to False.
            Return false
        End Function
    End Class
    
End Namespace
