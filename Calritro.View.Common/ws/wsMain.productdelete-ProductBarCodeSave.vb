' Client-side SOAP proxy calls on the remote wsMain service for deleting products, reading and
' saving product commission rows by country, looking up dispatched item details and saving product
' bar codes. Each operation has a blocking method that packs its arguments into an object array,
' hands them to the inherited Invoke and casts the first returned element. For all but the bar
' code save there is also a pair of Async overloads that go through InvokeAsync, plus a private
' callback that turns the completion data into a typed Completed event. The callback delegate
' fields are filled on first async use and then reused by every later call on the same instance.
' Every call passes strDealerCode last, and the argument array must follow the declared parameter
' order, so the signature, the array and the attribute's action string must change together.
Namespace ws
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsMainSoap", [Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/productdelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function productdelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Invoke finds this method's SOAP metadata by the name string and serializes the array
            ' against the declared parameters in order, so the string must equal the method name
            ' and the array must keep the signature's order. The DataSet is written as schema plus
            ' diffgram, so each row's added, modified or deleted state reaches the server. A SOAP
            ' fault from the service comes back as a SoapException thrown here, not as a False
            ' result.
            Dim results() As Object = Me.Invoke("productdelete", New Object() {dsChanges, strDealerCode})
            ' The wrapped response holds one return value, so results always has it at index 0. If
            ' that element is Nothing, CType to Boolean yields False, which makes an empty reply
            ' look the same as the server returning False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub productdeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passing Nothing as userState means the caller cannot single out this call for
            ' CancelAsync or tell it apart from other pending calls in the Completed handler.
            Me.productdeleteAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub productdeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built only once per proxy instance, so repeated async calls reuse
            ' the same callback object and do not allocate a new one each time.
            If (Me.productdeleteOperationCompleted Is Nothing) Then
                Me.productdeleteOperationCompleted = AddressOf Me.OnproductdeleteOperationCompleted
            End If
            ' InvokeAsync returns at once and captures the caller's synchronization context, so
            ' the callback, and with it the Completed event, is raised back on that context, such
            ' as the UI thread in a forms client. A non-Nothing userState must not already belong
            ' to another pending call on this instance, or InvokeAsync rejects it.
            Me.InvokeAsync("productdelete", New Object() {dsChanges, strDealerCode}, Me.productdeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync passes back as a plain Object
        ''' once the call ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnproductdeleteOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field of the event, so when no handler is attached no event
            ' args are built and the finished result is silently dropped.
            If (Not (Me.productdeleteCompletedEvent) Is Nothing) Then
                ' The cast holds because only InvokeAsync, through the delegate field set above,
                ' calls this method, and it always passes this args type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied as they are. On failure Results is not
                ' usable, so handlers must check Error and Cancelled before reading the result.
                RaiseEvent productdeleteCompleted(Me, New productdeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryforSynchroniz"& _ 
            "ing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionCountryforSynchronizing(ByVal ProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument order here, supplier id, date, Latest flag, then dealer code, is what
            ' the server's wrapped request expects. Swapping EffectiveDate and Latest in the array
            ' would make serialization fail against the declared parameter types.
            Dim results() As Object = Me.Invoke("ProductCommissionCountryforSynchronizing", New Object() {ProductSupplierID, EffectiveDate, Latest, strDealerCode})
            ' A DataSet result stays Nothing if the server sends no value, so callers must check
            ' before touching its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryforSynchronizingAsync(ByVal ProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState to the full overload, so both entry points share
            ' one callback path.
            Me.ProductCommissionCountryforSynchronizingAsync(ProductSupplierID, EffectiveDate, Latest, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryforSynchronizingAsync(ByVal ProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy set-up of the callback delegate, the same as the other async operations. The
            ' field is per instance, so separate proxy objects each build their own.
            If (Me.ProductCommissionCountryforSynchronizingOperationCompleted Is Nothing) Then
                Me.ProductCommissionCountryforSynchronizingOperationCompleted = AddressOf Me.OnProductCommissionCountryforSynchronizingOperationCompleted
            End If
            ' The Date goes out as an XML dateTime value, so its Kind decides whether a time zone
            ' offset is written, and the server may read a local and a UTC value of the same clock
            ' time differently.
            Me.InvokeAsync("ProductCommissionCountryforSynchronizing", New Object() {ProductSupplierID, EffectiveDate, Latest, strDealerCode}, Me.ProductCommissionCountryforSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync and converts the raw completion data into
        ''' this operation's own event args type.
        ''' </summary>
        Private Sub OnProductCommissionCountryforSynchronizingOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to
            ' ProductCommissionCountryforSynchronizingCompleted.
            If (Not (Me.ProductCommissionCountryforSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over unchanged, and the typed args take the DataSet
                ' from its first element.
                RaiseEvent ProductCommissionCountryforSynchronizingCompleted(Me, New ProductCommissionCountryforSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DispatchedItemDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DispatchedItemDetails(ByVal ProductID As Integer, ByVal CustomerID As Integer, ByVal ChannelID As Integer, ByVal TrackableNo As String, ByVal ProductClassID As Integer, ByVal TrackableItemID As Integer, ByVal WithConnected As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight values travel in this exact order: three integer ids, the TrackableNo string,
            ' two more integer ids, the WithConnected flag and the dealer code. Integers cannot be
            ' Nothing, so an id of 0 is sent as a literal 0 rather than left out. A Nothing
            ' TrackableNo is sent as an absent or nil element, depending on the server's schema.
            Dim results() As Object = Me.Invoke("DispatchedItemDetails", New Object() {ProductID, CustomerID, ChannelID, TrackableNo, ProductClassID, TrackableItemID, WithConnected, strDealerCode})
            ' The returned DataSet carries whatever tables the server built. This proxy does no
            ' shape checking, so a missing table shows up only when a caller indexes it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DispatchedItemDetailsAsync(ByVal ProductID As Integer, ByVal CustomerID As Integer, ByVal ChannelID As Integer, ByVal TrackableNo As String, ByVal ProductClassID As Integer, ByVal TrackableItemID As Integer, ByVal WithConnected As Boolean, ByVal strDealerCode As String)
            ' Same forwarding as the other short Async overloads: userState becomes Nothing.
            Me.DispatchedItemDetailsAsync(ProductID, CustomerID, ChannelID, TrackableNo, ProductClassID, TrackableItemID, WithConnected, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DispatchedItemDetailsAsync(ByVal ProductID As Integer, ByVal CustomerID As Integer, ByVal ChannelID As Integer, ByVal TrackableNo As String, ByVal ProductClassID As Integer, ByVal TrackableItemID As Integer, ByVal WithConnected As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field for DispatchedItemDetails is assigned only on the first async
            ' call for this instance.
            If (Me.DispatchedItemDetailsOperationCompleted Is Nothing) Then
                Me.DispatchedItemDetailsOperationCompleted = AddressOf Me.OnDispatchedItemDetailsOperationCompleted
            End If
            ' The array passed to InvokeAsync repeats the blocking call's array, so the two must
            ' be kept in step whenever a parameter is added or reordered.
            Me.InvokeAsync("DispatchedItemDetails", New Object() {ProductID, CustomerID, ChannelID, TrackableNo, ProductClassID, TrackableItemID, WithConnected, strDealerCode}, Me.DispatchedItemDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DispatchedItemDetailsAsync, called once per async call.
        ''' </summary>
        Private Sub OnDispatchedItemDetailsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion, including any Error, is dropped without notice.
            If (Not (Me.DispatchedItemDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, so one handler attached to several proxies can tell
                ' them apart by sender.
                RaiseEvent DispatchedItemDetailsCompleted(Me, New DispatchedItemDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryListForID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionCountryListForID(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the supplier id and dealer code. No date is sent, unlike the EffectiveDate
            ' variant below.
            Dim results() As Object = Me.Invoke("ProductCommissionCountryListForID", New Object() {iProductSupplierID, strDealerCode})
            ' Returns the server's DataSet or Nothing and does no further handling of it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String)
            ' Convenience overload without a state object.
            Me.ProductCommissionCountryListForIDAsync(iProductSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own callback field, so filling this one does not affect any
            ' other operation's async set-up.
            If (Me.ProductCommissionCountryListForIDOperationCompleted Is Nothing) Then
                Me.ProductCommissionCountryListForIDOperationCompleted = AddressOf Me.OnProductCommissionCountryListForIDOperationCompleted
            End If
            ' Starts the request and returns without waiting. The result comes only through
            ' ProductCommissionCountryListForIDCompleted.
            Me.InvokeAsync("ProductCommissionCountryListForID", New Object() {iProductSupplierID, strDealerCode}, Me.ProductCommissionCountryListForIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the generic completion data in the typed args for this operation.
        ''' </summary>
        Private Sub OnProductCommissionCountryListForIDOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so no args are built when nobody listens.
            If (Not (Me.ProductCommissionCountryListForIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context, so handlers may update UI state directly when
                ' the async call was started from a UI thread.
                RaiseEvent ProductCommissionCountryListForIDCompleted(Me, New ProductCommissionCountryListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryListForIDand"& _ 
            "EffectiveDate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionCountryListForIDandEffectiveDate(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same call as ProductCommissionCountryListForID with EffectiveDate added in the
            ' middle. The array must keep the date second to match the signature.
            Dim results() As Object = Me.Invoke("ProductCommissionCountryListForIDandEffectiveDate", New Object() {iProductSupplierID, EffectiveDate, strDealerCode})
            ' Cast of the single wrapped return value. An unexpected type here would throw
            ' InvalidCastException in the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryListForIDandEffectiveDateAsync(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String)
            ' Delegates to the overload that takes a state object, passing Nothing.
            Me.ProductCommissionCountryListForIDandEffectiveDateAsync(iProductSupplierID, EffectiveDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryListForIDandEffectiveDateAsync(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, per-instance creation of the callback delegate.
            If (Me.ProductCommissionCountryListForIDandEffectiveDateOperationCompleted Is Nothing) Then
                Me.ProductCommissionCountryListForIDandEffectiveDateOperationCompleted = AddressOf Me.OnProductCommissionCountryListForIDandEffectiveDateOperationCompleted
            End If
            ' The action string in the attribute above is split across two literals joined with &,
            ' which forms one constant at compile time, so the split does not change the SOAP
            ' action sent.
            Me.InvokeAsync("ProductCommissionCountryListForIDandEffectiveDate", New Object() {iProductSupplierID, EffectiveDate, strDealerCode}, Me.ProductCommissionCountryListForIDandEffectiveDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for ProductCommissionCountryListForIDandEffectiveDateAsync.
        ''' </summary>
        Private Sub OnProductCommissionCountryListForIDandEffectiveDateOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no error report.
            If (Not (Me.ProductCommissionCountryListForIDandEffectiveDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged.
                RaiseEvent ProductCommissionCountryListForIDandEffectiveDateCompleted(Me, New ProductCommissionCountryListForIDandEffectiveDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionCountryList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven arguments in declared order. iCheckExistance is an Integer, not a Boolean, so
            ' any value the server reads is sent as a number as it stands.
            Dim results() As Object = Me.Invoke("ProductCommissionCountryList", New Object() {iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, iCheckExistance, strDealerCode})
            ' Returns the server's DataSet. No rows and a Nothing result are different outcomes,
            ' and callers see both unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal iCheckExistance As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ProductCommissionCountryListAsync(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, iCheckExistance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal iCheckExistance As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigns the callback delegate for ProductCommissionCountryList on first use only.
            If (Me.ProductCommissionCountryListOperationCompleted Is Nothing) Then
                Me.ProductCommissionCountryListOperationCompleted = AddressOf Me.OnProductCommissionCountryListOperationCompleted
            End If
            ' Argument order matches the blocking call above. Both arrays must be edited together.
            Me.InvokeAsync("ProductCommissionCountryList", New Object() {iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, iCheckExistance, strDealerCode}, Me.ProductCommissionCountryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of ProductCommissionCountryListAsync.
        ''' </summary>
        Private Sub OnProductCommissionCountryListOperationCompleted(ByVal arg As Object)
            ' Returns early in effect when there are no handlers.
            If (Not (Me.ProductCommissionCountryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw completion fields and raises the event on
                ' this proxy.
                RaiseEvent ProductCommissionCountryListCompleted(Me, New ProductCommissionCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductCommissionCountry", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductCommissionCountry(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same leading arguments as ProductCommissionCountryList, but the sixth is the Boolean
            ' bFuture instead of an Integer, so the two calls are not interchangeable even though
            ' their arrays look alike.
            Dim results() As Object = Me.Invoke("ListProductCommissionCountry", New Object() {iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, bFuture, strDealerCode})
            ' The DataSet comes back as the server sent it, with no local filtering by date or the
            ' future flag.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListProductCommissionCountryAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String)
            ' Forwards to the full overload with userState set to Nothing.
            Me.ListProductCommissionCountryAsync(iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, bFuture, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListProductCommissionCountryAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iProductSupplierID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Callback delegate set up once per instance for ListProductCommissionCountry.
            If (Me.ListProductCommissionCountryOperationCompleted Is Nothing) Then
                Me.ListProductCommissionCountryOperationCompleted = AddressOf Me.OnListProductCommissionCountryOperationCompleted
            End If
            ' Queues the request and returns at once. Results arrive through
            ' ListProductCommissionCountryCompleted.
            Me.InvokeAsync("ListProductCommissionCountry", New Object() {iProductID, iCountryID, iProductSupplierID, iSupplierID, dtEffectiveDate, bFuture, strDealerCode}, Me.ListProductCommissionCountryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ListProductCommissionCountryAsync.
        ''' </summary>
        Private Sub OnListProductCommissionCountryOperationCompleted(ByVal arg As Object)
            ' Handler-presence check on the event's backing field.
            If (Not (Me.ListProductCommissionCountryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the raw completion data.
                RaiseEvent ListProductCommissionCountryCompleted(Me, New ListProductCommissionCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductCommissionCountryForSynchr"& _ 
            "onizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveProductCommissionCountryForSynchronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Sends the changed DataSet with its row states. A True or False reply is the server's
            ' own verdict, while transport and server faults surface as exceptions instead.
            Dim results() As Object = Me.Invoke("SaveProductCommissionCountryForSynchronizing", New Object() {dsChanges, strDealerCode})
            ' A Nothing return element would be read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveProductCommissionCountryForSynchronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Short overload that forwards with Nothing as userState.
            Me.SaveProductCommissionCountryForSynchronizingAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveProductCommissionCountryForSynchronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback only when this operation is first run asynchronously on this
            ' instance.
            If (Me.SaveProductCommissionCountryForSynchronizingOperationCompleted Is Nothing) Then
                Me.SaveProductCommissionCountryForSynchronizingOperationCompleted = AddressOf Me.OnSaveProductCommissionCountryForSynchronizingOperationCompleted
            End If
            ' The DataSet object is handed to InvokeAsync by reference, so changing it before the
            ' request has been written can change what is sent.
            Me.InvokeAsync("SaveProductCommissionCountryForSynchronizing", New Object() {dsChanges, strDealerCode}, Me.SaveProductCommissionCountryForSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for SaveProductCommissionCountryForSynchronizingAsync.
        ''' </summary>
        Private Sub OnSaveProductCommissionCountryForSynchronizingOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached.
            If (Not (Me.SaveProductCommissionCountryForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the Boolean result together with the error and cancel
                ' state.
                RaiseEvent SaveProductCommissionCountryForSynchronizingCompleted(Me, New SaveProductCommissionCountryForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductCommissionCountry", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveProductCommissionCountry(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Same arguments as the ForSynchronizing save but under its own SOAP action, so the
            ' server runs a separate operation for it.
            Dim results() As Object = Me.Invoke("SaveProductCommissionCountry", New Object() {dsChanges, strDealerCode})
            ' Converts the first result element to Boolean. Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveProductCommissionCountryAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.SaveProductCommissionCountryAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveProductCommissionCountryAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time set-up of the callback delegate for SaveProductCommissionCountry on this
            ' proxy.
            If (Me.SaveProductCommissionCountryOperationCompleted Is Nothing) Then
                Me.SaveProductCommissionCountryOperationCompleted = AddressOf Me.OnSaveProductCommissionCountryOperationCompleted
            End If
            ' Starts the save without blocking. Success or failure is reported only through
            ' SaveProductCommissionCountryCompleted.
            Me.InvokeAsync("SaveProductCommissionCountry", New Object() {dsChanges, strDealerCode}, Me.SaveProductCommissionCountryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SaveProductCommissionCountryAsync.
        ''' </summary>
        Private Sub OnSaveProductCommissionCountryOperationCompleted(ByVal arg As Object)
            ' Skips raising when no one has subscribed.
            If (Not (Me.SaveProductCommissionCountryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries the result, any Error and the Cancelled flag to subscribers.
                RaiseEvent SaveProductCommissionCountryCompleted(Me, New SaveProductCommissionCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountrySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionCountrySave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As Boolean
            ' bNewSupplier sits between the DataSet and the dealer code, and the array must keep
            ' that position to match the declared parameters.
            Dim results() As Object = Me.Invoke("ProductCommissionCountrySave", New Object() {dsChanges, bNewSupplier, strDealerCode})
            ' Boolean result from the single wrapped return element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ProductCommissionCountrySaveAsync(dsChanges, bNewSupplier, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Callback delegate assigned once per instance.
            If (Me.ProductCommissionCountrySaveOperationCompleted Is Nothing) Then
                Me.ProductCommissionCountrySaveOperationCompleted = AddressOf Me.OnProductCommissionCountrySaveOperationCompleted
            End If
            ' Same three arguments as the blocking ProductCommissionCountrySave, in the same
            ' order.
            Me.InvokeAsync("ProductCommissionCountrySave", New Object() {dsChanges, bNewSupplier, strDealerCode}, Me.ProductCommissionCountrySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for ProductCommissionCountrySaveAsync.
        ''' </summary>
        Private Sub OnProductCommissionCountrySaveOperationCompleted(ByVal arg As Object)
            ' Event backing-field check, as in every completion handler here.
            If (Not (Me.ProductCommissionCountrySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ProductCommissionCountrySaveCompleted with the unwrapped completion data.
                RaiseEvent ProductCommissionCountrySaveCompleted(Me, New ProductCommissionCountrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionCountryDelete(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String) As Boolean
            ' The row to delete is identified by product, supplier, country and effective date, so
            ' all four must match what the server holds. Note that supplier comes before country
            ' here, unlike the list calls above.
            Dim results() As Object = Me.Invoke("ProductCommissionCountryDelete", New Object() {iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode})
            ' A False reply or a Nothing element both come back as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryDeleteAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ProductCommissionCountryDeleteAsync(iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionCountryDeleteAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Callback for the delete is created the first time it runs asynchronously.
            If (Me.ProductCommissionCountryDeleteOperationCompleted Is Nothing) Then
                Me.ProductCommissionCountryDeleteOperationCompleted = AddressOf Me.OnProductCommissionCountryDeleteOperationCompleted
            End If
            ' Five arguments in the declared order, the same as the blocking delete.
            Me.InvokeAsync("ProductCommissionCountryDelete", New Object() {iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode}, Me.ProductCommissionCountryDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductCommissionCountryDeleteAsync.
        ''' </summary>
        Private Sub OnProductCommissionCountryDeleteOperationCompleted(ByVal arg As Object)
            ' Nothing happens here without a subscriber.
            If (Not (Me.ProductCommissionCountryDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the delete's completed event with result, error, cancel flag and state.
                RaiseEvent ProductCommissionCountryDeleteCompleted(Me, New ProductCommissionCountryDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductBarCodeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductBarCodeSave(ByVal dsChanges As System.Data.DataSet, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the changed DataSet with the product id and dealer code, and is available only
            ' as a blocking call.
            Dim results() As Object = Me.Invoke("ProductBarCodeSave", New Object() {dsChanges, iProductID, strDealerCode})
            ' Unlike the other save calls, this one returns a DataSet rather than a Boolean, so
            ' callers get back whatever tables the server builds, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
