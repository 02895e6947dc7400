' Client-side wrapper for operations on a remote SOAP service, each offered as a blocking
' function, two asynchronous overloads and a private completion handler. The blocking function
' passes the operation name and a positional argument array to the inherited Invoke and returns
' the first element of the reply. The asynchronous path creates a per-operation callback delegate
' once, then hands it to InvokeAsync. When the call finishes, that callback turns the base class's
' InvokeCompletedEventArgs into an operation-specific args object and raises the matching
' Completed event, so callers must subscribe to that event before starting the call. Every
' operation sends a dealer code string; most exchange DataSets.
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
        ''' Receives the completion of an asynchronous SynchronisedProductList call. InvokeAsync
        ''' delivers it through the synchronization context captured when the call started, so
        ''' handlers usually run on the caller's thread, such as a UI thread.
        ''' </summary>
        Private Sub OnSynchronisedProductListOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field of the event. When nobody has subscribed, no args
            ' object is built and the completed result goes to no one.
            If (Not (Me.SynchronisedProductListCompletedEvent) Is Nothing) Then
                ' The base class passes the completion data typed as Object, so it has to be cast
                ' before Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are passed on as they are. A subscriber should check Error and
                ' Cancelled before it uses the result, because a failed or cancelled call still
                ' raises this event.
                RaiseEvent SynchronisedProductListCompleted(Me, New SynchronisedProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSynchronisingSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the reply arrives. The string must match the web method name the server
            ' exposes, and the array order must match this function's parameter order, because
            ' Invoke maps elements to request parameters by position. A SOAP fault comes back as
            ' an exception thrown here, not as a return value.
            Dim results() As Object = Me.Invoke("SupplierSynchronisingSave", New Object() {DS, strDealerCode})
            ' Invoke returns the reply's out values with the return value first. An empty return
            ' arrives as Nothing and passes through the cast as Nothing, so callers must allow for
            ' a missing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state. Completions started this way carry no UserState
            ' that could tell several in-flight calls apart.
            Me.SupplierSynchronisingSaveAsync(DS, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback delegate lazily and keeps it in a field. Every later
            ' SupplierSynchronisingSave call on this instance reuses the same delegate instead of
            ' allocating a new one.
            If (Me.SupplierSynchronisingSaveOperationCompleted Is Nothing) Then
                ' Points the callback at the private handler below, which is the only place where
                ' the typed SupplierSynchronisingSaveCompleted event is raised.
                Me.SupplierSynchronisingSaveOperationCompleted = AddressOf Me.OnSupplierSynchronisingSaveOperationCompleted
            End If
            ' Returns at once while the request runs in the background. userState is handed back
            ' unchanged in the completion args, which lets a caller match a completion to the call
            ' that started it.
            Me.InvokeAsync("SupplierSynchronisingSave", New Object() {DS, strDealerCode}, Me.SupplierSynchronisingSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fed by InvokeAsync through the delegate stored in
        ''' SupplierSynchronisingSaveOperationCompleted. It works the same way as the other
        ''' completion handlers and differs only in the event and args type it uses.
        ''' </summary>
        Private Sub OnSupplierSynchronisingSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result of the save is discarded, though the server-side
            ' work has already taken place.
            If (Not (Me.SupplierSynchronisingSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object wraps the raw Results array. Subscribers read the returned
                ' DataSet through it, not from invokeArgs.
                RaiseEvent SupplierSynchronisingSaveCompleted(Me, New SupplierSynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionSynchronisingSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionSynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet and the dealer code travel as the two wrapped request elements in this
            ' order. The reply's first element is taken as the returned DataSet.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionSynchronisingSave", New Object() {DS, strDealerCode})
            ' The cast assumes the reply was deserialised as a DataSet. Any other type makes CType
            ' throw InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String)
            ' Same as the three-argument overload, with no user state attached.
            Me.ConnectionDefinitionSynchronisingSaveAsync(DS, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field belongs to this operation only, so starting
            ' ConnectionDefinitionSynchronisingSave never wires up another operation's handler.
            If (Me.ConnectionDefinitionSynchronisingSaveOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionSynchronisingSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionSynchronisingSaveOperationCompleted
            End If
            ' The operation name given here must match the one in the synchronous function above.
            ' Both name the same server method, and the handler below depends on the reply having
            ' that method's shape.
            Me.InvokeAsync("ConnectionDefinitionSynchronisingSave", New Object() {DS, strDealerCode}, Me.ConnectionDefinitionSynchronisingSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into
        ''' ConnectionDefinitionSynchronisingSaveCompletedEventArgs so subscribers get a typed view
        ''' of the result.
        ''' </summary>
        Private Sub OnConnectionDefinitionSynchronisingSaveOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to
            ' ConnectionDefinitionSynchronisingSaveCompleted.
            If (Not (Me.ConnectionDefinitionSynchronisingSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancel flag and user state are passed through so subscribers can tell
                ' failure from success.
                RaiseEvent ConnectionDefinitionSynchronisingSaveCompleted(Me, New ConnectionDefinitionSynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSynchronisingSave(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the DataSet and the dealer code positionally. Adding or reordering parameters
            ' means changing this array to match, or the server receives values in the wrong
            ' slots.
            Dim results() As Object = Me.Invoke("ProductSynchronisingSave", New Object() {DS, strDealerCode})
            ' Takes only the first reply element. Anything else the reply carries is ignored by
            ' this function.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState on to the full overload.
            Me.ProductSynchronisingSaveAsync(DS, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSynchronisingSaveAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets up the ProductSynchronisingSave callback the first time either asynchronous
            ' overload runs.
            If (Me.ProductSynchronisingSaveOperationCompleted Is Nothing) Then
                Me.ProductSynchronisingSaveOperationCompleted = AddressOf Me.OnProductSynchronisingSaveOperationCompleted
            End If
            ' Non-blocking counterpart of ProductSynchronisingSave. The result comes back only
            ' through the ProductSynchronisingSaveCompleted event.
            Me.InvokeAsync("ProductSynchronisingSave", New Object() {DS, strDealerCode}, Me.ProductSynchronisingSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductSynchronisingSaveAsync. It relies on InvokeAsync passing an
        ''' InvokeCompletedEventArgs as arg.
        ''' </summary>
        Private Sub OnProductSynchronisingSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSynchronisingSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender, so one handler can serve several
                ' proxy instances and still know which one finished.
                RaiseEvent ProductSynchronisingSaveCompleted(Me, New ProductSynchronisingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DbVersion", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DbVersion(ByVal strDealerCode As String, ByVal strTableName As String) As System.Data.DataSet
            ' Both arguments are strings with the dealer code first. Swapping them would compile
            ' cleanly and send the dealer code as the table name.
            Dim results() As Object = Me.Invoke("DbVersion", New Object() {strDealerCode, strTableName})
            ' Returns the DataSet from the reply, or Nothing when the server returned none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DbVersionAsync(ByVal strDealerCode As String, ByVal strTableName As String)
            ' Starts DbVersion without a user state.
            Me.DbVersionAsync(strDealerCode, strTableName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DbVersionAsync(ByVal strDealerCode As String, ByVal strTableName As String, ByVal userState As Object)
            ' Lazily binds OnDbVersionOperationCompleted as the callback, as the other operations
            ' do for their own handlers.
            If (Me.DbVersionOperationCompleted Is Nothing) Then
                Me.DbVersionOperationCompleted = AddressOf Me.OnDbVersionOperationCompleted
            End If
            ' The array must keep the same order as in DbVersion, dealer code first and table name
            ' second.
            Me.InvokeAsync("DbVersion", New Object() {strDealerCode, strTableName}, Me.DbVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the DbVersion completion into a DbVersionCompleted event when someone has
        ''' subscribed.
        ''' </summary>
        Private Sub OnDbVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DbVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the completion data; subscribers read the DataSet from
                ' there once Error is Nothing.
                RaiseEvent DbVersionCompleted(Me, New DbVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CountryProductTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CountryProductTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The only operation here that sends a single argument, so the array has just one
            ' element.
            Dim results() As Object = Me.Invoke("CountryProductTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CountryProductTypeListAsync(ByVal strDealerCode As String)
            ' Forwards to the userState overload with Nothing.
            Me.CountryProductTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CountryProductTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once per proxy instance and reused afterwards.
            If (Me.CountryProductTypeListOperationCompleted Is Nothing) Then
                Me.CountryProductTypeListOperationCompleted = AddressOf Me.OnCountryProductTypeListOperationCompleted
            End If
            ' Queues the CountryProductTypeList request; the caller learns the outcome only
            ' through CountryProductTypeListCompleted.
            Me.InvokeAsync("CountryProductTypeList", New Object() {strDealerCode}, Me.CountryProductTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for CountryProductTypeListAsync.
        ''' </summary>
        Private Sub OnCountryProductTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CountryProductTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply and status through in typed args built for this operation.
                RaiseEvent CountryProductTypeListCompleted(Me, New CountryProductTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCountryList(ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ProductID and PriceTypeID are both Integer, so passing them in the wrong order would
            ' compile and reach the server without any complaint. For example, product 5 with
            ' price type 2 must be sent as {5, 2, code}, not {2, 5, code}.
            Dim results() As Object = Me.Invoke("ProductPriceCountryList", New Object() {ProductID, PriceTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountryListAsync(ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String)
            ' Passes the three request values on unchanged and adds Nothing as the user state.
            Me.ProductPriceCountryListAsync(ProductID, PriceTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountryListAsync(ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the ProductPriceCountryList callback the first time it is needed.
            If (Me.ProductPriceCountryListOperationCompleted Is Nothing) Then
                Me.ProductPriceCountryListOperationCompleted = AddressOf Me.OnProductPriceCountryListOperationCompleted
            End If
            ' The array repeats the order used in ProductPriceCountryList, ProductID then
            ' PriceTypeID then dealer code.
            Me.InvokeAsync("ProductPriceCountryList", New Object() {ProductID, PriceTypeID, strDealerCode}, Me.ProductPriceCountryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the asynchronous ProductPriceCountryList result to subscribers.
        ''' </summary>
        Private Sub OnProductPriceCountryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductPriceCountryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the generic completion in ProductPriceCountryListCompletedEventArgs.
                RaiseEvent ProductPriceCountryListCompleted(Me, New ProductPriceCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountryListForSetup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCountryListForSetup(ByVal ProductID As Integer, ByVal Latest As Boolean, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Latest comes before EffectiveDate here, while ProductPriceCountryForSynchronizing
            ' takes them the other way round, so each array must mirror its own function's
            ' signature and not the other's.
            Dim results() As Object = Me.Invoke("ProductPriceCountryListForSetup", New Object() {ProductID, Latest, EffectiveDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountryListForSetupAsync(ByVal ProductID As Integer, ByVal Latest As Boolean, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            ' Forwards all four values in the same order and adds a Nothing user state.
            Me.ProductPriceCountryListForSetupAsync(ProductID, Latest, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountryListForSetupAsync(ByVal ProductID As Integer, ByVal Latest As Boolean, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ProductPriceCountryListForSetup callback only once.
            If (Me.ProductPriceCountryListForSetupOperationCompleted Is Nothing) Then
                Me.ProductPriceCountryListForSetupOperationCompleted = AddressOf Me.OnProductPriceCountryListForSetupOperationCompleted
            End If
            ' Sends the Boolean Latest flag in second position and the date in third, matching the
            ' synchronous call.
            Me.InvokeAsync("ProductPriceCountryListForSetup", New Object() {ProductID, Latest, EffectiveDate, strDealerCode}, Me.ProductPriceCountryListForSetupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductPriceCountryListForSetupCompleted once the background request ends.
        ''' </summary>
        Private Sub OnProductPriceCountryListForSetupOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductPriceCountryListForSetupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on alongside the raw results.
                RaiseEvent ProductPriceCountryListForSetupCompleted(Me, New ProductPriceCountryListForSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountryForSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCountryForSynchronizing(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' EffectiveDate comes before Latest here. Sending the values in the Setup variant's
            ' order would misplace a Date and a Boolean in the request.
            Dim results() As Object = Me.Invoke("ProductPriceCountryForSynchronizing", New Object() {ProductID, EffectiveDate, Latest, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountryForSynchronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String)
            ' Keeps the date-then-flag order while forwarding with no user state.
            Me.ProductPriceCountryForSynchronizingAsync(ProductID, EffectiveDate, Latest, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountryForSynchronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily stores the ProductPriceCountryForSynchronizing callback.
            If (Me.ProductPriceCountryForSynchronizingOperationCompleted Is Nothing) Then
                Me.ProductPriceCountryForSynchronizingOperationCompleted = AddressOf Me.OnProductPriceCountryForSynchronizingOperationCompleted
            End If
            ' Starts the request in the background. The reply comes only through the Completed
            ' event, never as a return value.
            Me.InvokeAsync("ProductPriceCountryForSynchronizing", New Object() {ProductID, EffectiveDate, Latest, strDealerCode}, Me.ProductPriceCountryForSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductPriceCountryForSynchronizingAsync.
        ''' </summary>
        Private Sub OnProductPriceCountryForSynchronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductPriceCountryForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args only when a subscriber exists, as guarded above.
                RaiseEvent ProductPriceCountryForSynchronizingCompleted(Me, New ProductPriceCountryForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackForSyncronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCashBackForSyncronizing(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends three values, product, date and dealer code. The spelling of the operation
            ' string must match the server's method name exactly, since Invoke looks the method up
            ' by that name.
            Dim results() As Object = Me.Invoke("ProductCashBackForSyncronizing", New Object() {ProductID, EffectiveDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackForSyncronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ProductCashBackForSyncronizingAsync(ProductID, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackForSyncronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets up the callback delegate for ProductCashBackForSyncronizing on first use.
            If (Me.ProductCashBackForSyncronizingOperationCompleted Is Nothing) Then
                Me.ProductCashBackForSyncronizingOperationCompleted = AddressOf Me.OnProductCashBackForSyncronizingOperationCompleted
            End If
            ' Uses the same operation string as the synchronous call, so both paths reach the same
            ' server method.
            Me.InvokeAsync("ProductCashBackForSyncronizing", New Object() {ProductID, EffectiveDate, strDealerCode}, Me.ProductCashBackForSyncronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports completion of ProductCashBackForSyncronizingAsync.
        ''' </summary>
        Private Sub OnProductCashBackForSyncronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCashBackForSyncronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands subscribers the reply together with its error and cancel state.
                RaiseEvent ProductCashBackForSyncronizingCompleted(Me, New ProductCashBackForSyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCashBackList(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the product and the dealer code, with no date.
            Dim results() As Object = Me.Invoke("ProductCashBackList", New Object() {ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackListAsync(ByVal ProductID As Integer, ByVal strDealerCode As String)
            ' Starts ProductCashBackList without a user state.
            Me.ProductCashBackListAsync(ProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackListAsync(ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reuses one delegate for all ProductCashBackList asynchronous calls on this instance.
            If (Me.ProductCashBackListOperationCompleted Is Nothing) Then
                Me.ProductCashBackListOperationCompleted = AddressOf Me.OnProductCashBackListOperationCompleted
            End If
            ' Returns immediately, and ProductCashBackListCompleted fires later if it has
            ' subscribers.
            Me.InvokeAsync("ProductCashBackList", New Object() {ProductID, strDealerCode}, Me.ProductCashBackListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProductCashBackListAsync.
        ''' </summary>
        Private Sub OnProductCashBackListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCashBackListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion details through in operation-specific args.
                RaiseEvent ProductCashBackListCompleted(Me, New ProductCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackSetUpList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCashBackSetUpList(ByVal iproductID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' bIsFuture and iCheckExistance are both declared Integer, so each is sent as an
            ' integer element. The five values must stay in this order, since three of them share
            ' a type and a swap would not be caught.
            Dim results() As Object = Me.Invoke("ProductCashBackSetUpList", New Object() {iproductID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackSetUpListAsync(ByVal iproductID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String)
            ' Forwards all five values unchanged and adds Nothing as the user state.
            Me.ProductCashBackSetUpListAsync(iproductID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackSetUpListAsync(ByVal iproductID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the ProductCashBackSetUpList callback once.
            If (Me.ProductCashBackSetUpListOperationCompleted Is Nothing) Then
                Me.ProductCashBackSetUpListOperationCompleted = AddressOf Me.OnProductCashBackSetUpListOperationCompleted
            End If
            ' The five-element array must match the synchronous call exactly, because both go to
            ' the same server method.
            Me.InvokeAsync("ProductCashBackSetUpList", New Object() {iproductID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode}, Me.ProductCashBackSetUpListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductCashBackSetUpListCompleted when the background call finishes.
        ''' </summary>
        Private Sub OnProductCashBackSetUpListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCashBackSetUpListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the generic completion so subscribers get a typed args object.
                RaiseEvent ProductCashBackSetUpListCompleted(Me, New ProductCashBackSetUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionCalculationForProductCommissio"& _ 
            "n", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionCalculationForProductCommission(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' The dsChanges DataSet and the dealer code go to the server in this order.
            Dim results() As Object = Me.Invoke("CommissionCalculationForProductCommission", New Object() {dsChanges, strDealerCode})
            ' Returns the first reply element uncast as Object, so the caller decides what type to
            ' expect and a mismatch shows up only where the caller converts it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionCalculationForProductCommissionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with no user state attached.
            Me.CommissionCalculationForProductCommissionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionCalculationForProductCommissionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the commission callback delegate on first use and keeps it for later calls.
            If (Me.CommissionCalculationForProductCommissionOperationCompleted Is Nothing) Then
                Me.CommissionCalculationForProductCommissionOperationCompleted = AddressOf Me.OnCommissionCalculationForProductCommissionOperationCompleted
            End If
            ' Starts the commission request in the background with the same two arguments as the
            ' synchronous form.
            Me.InvokeAsync("CommissionCalculationForProductCommission", New Object() {dsChanges, strDealerCode}, Me.CommissionCalculationForProductCommissionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the result of CommissionCalculationForProductCommissionAsync to subscribers.
        ''' </summary>
        Private Sub OnCommissionCalculationForProductCommissionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionCalculationForProductCommissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Object result stays inside the typed args, and a subscriber casts it as
                ' needed.
                RaiseEvent CommissionCalculationForProductCommissionCompleted(Me, New CommissionCalculationForProductCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountrySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCountrySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' Sends the changed DataSet with the dealer code and blocks until the server replies.
            Dim results() As Object = Me.Invoke("ProductPriceCountrySave", New Object() {dsChanges, strDealerCode})
            ' Returns the raw first reply element without casting it, the same way as
            ' CommissionCalculationForProductCommission.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Calls the overload that takes a user state, passing Nothing for it.
            Me.ProductPriceCountrySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
