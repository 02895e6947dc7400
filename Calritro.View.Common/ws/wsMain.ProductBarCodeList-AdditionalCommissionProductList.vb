' Client-side SOAP calls for bar-code, price, tax-rate, product-search, tariff and commission
' operations on a remote service, with most operations offered both as a blocking function and as
' an event-based asynchronous pair. A blocking function passes the operation name and a positional
' argument array to the base class's Invoke, then casts the first returned element to a DataSet.
' An Async call stores a completion delegate on first use and starts InvokeAsync. When the call
' finishes, that delegate wraps the InvokeCompletedEventArgs in an operation-specific argument
' object and raises the matching Completed event, but only if a handler is attached. Option Strict
' is why every conversion is written out with CType.
Option Strict On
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
        Public Overloads Sub ProductBarCodeSaveAsync(ByVal dsChanges As DataSet, ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' The shorter overload fills userState with Nothing, so ProductBarCodeSaveCompleted
            ' handlers see Nothing as UserState and cannot use it to tell overlapping saves apart.
            Me.ProductBarCodeSaveAsync(dsChanges, iProductID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductBarCodeSaveAsync(ByVal dsChanges As DataSet, ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous save and reused on
            ' later calls. Every later ProductBarCodeSaveAsync on this instance shares that one
            ' callback instead of allocating a new one.
            If (Me.ProductBarCodeSaveOperationCompleted Is Nothing) Then
                Me.ProductBarCodeSaveOperationCompleted = AddressOf Me.OnProductBarCodeSaveOperationCompleted
            End If
            ' InvokeAsync returns at once. It finds the operation's SOAP metadata from the name
            ' string, so "ProductBarCodeSave" must match a method of this class that carries
            ' SoapDocumentMethodAttribute, and the array must follow that method's parameter
            ' order: changed DataSet, product id, dealer code. The cached delegate runs when the
            ' reply or failure arrives, posted to the synchronization context captured when this
            ' call was made.
            Me.InvokeAsync("ProductBarCodeSave", New Object() {dsChanges, iProductID, strDealerCode}, Me.ProductBarCodeSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the protocol base class. A server fault
        ''' or transport failure arrives in its Error property instead of being thrown, and
        ''' Cancelled is set when the call was stopped through CancelAsync.
        ''' </summary>
        Private Sub OnProductBarCodeSaveOperationCompleted(ByVal arg As Object)
            ' ProductBarCodeSaveCompletedEvent is the backing field Visual Basic creates for the
            ' ProductBarCodeSaveCompleted event. It is Nothing while no handler is attached, and
            ' in that case the outcome, including any error, is dropped without notice.
            If (Not (Me.ProductBarCodeSaveCompletedEvent) Is Nothing) Then
                ' The explicit cast is needed under Option Strict because the callback receives
                ' its argument typed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed across in that order, so
                ' subscribers read the outcome from the operation-specific arguments rather than
                ' from the raw protocol object.
                RaiseEvent ProductBarCodeSaveCompleted(Me, New ProductBarCodeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductBarCodeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductBarCodeList(ByVal iProductID As Integer, ByVal strDealerCode As String) As DataSet
            ' Invoke blocks until the reply has been parsed. It sends the two values as the
            ' wrapped request for ProductBarCodeList and throws on a SOAP fault or network failure
            ' rather than returning.
            Dim results() As Object = Me.Invoke("ProductBarCodeList", New Object() {iProductID, strDealerCode})
            ' Element 0 of the result array is the operation's return value; with no ByRef
            ' parameters it is the only element. CType of Nothing yields Nothing, so an empty
            ' element returns Nothing instead of raising an error, and callers should check it
            ' before reading tables.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductBarCodeListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards to the userState overload with Nothing. Results then come back only through
            ' ProductBarCodeListCompleted.
            Me.ProductBarCodeListAsync(iProductID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductBarCodeListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so a finished list call can only ever
            ' reach OnProductBarCodeListOperationCompleted and never the save handler.
            If (Me.ProductBarCodeListOperationCompleted Is Nothing) Then
                Me.ProductBarCodeListOperationCompleted = AddressOf Me.OnProductBarCodeListOperationCompleted
            End If
            ' The array order matches the blocking ProductBarCodeList call above because both
            ' resolve the same attributed method. Changing that method's parameters means updating
            ' both arrays.
            Me.InvokeAsync("ProductBarCodeList", New Object() {iProductID, strDealerCode}, Me.ProductBarCodeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished ProductBarCodeListAsync call. When several calls are
        ''' outstanding, each ends here and is distinguished only by the UserState it was started
        ''' with.
        ''' </summary>
        Private Sub OnProductBarCodeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductBarCodeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the same positional array the blocking Invoke would
                ' return, so the DataSet sits at index 0 of it.
                RaiseEvent ProductBarCodeListCompleted(Me, New ProductBarCodeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassTaxRateList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassTaxRateList(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As DataSet
            ' This lookup is keyed on a product class id rather than a product id. For example,
            ' class id 7 with dealer code "D1" sends the array {7, "D1"}, and the two values fill
            ' the wrapped request elements in that order.
            Dim results() As Object = Me.Invoke("ProductClassTaxRateList", New Object() {iProductClassID, strDealerCode})
            ' The cast raises InvalidCastException only if element 0 holds something other than a
            ' DataSet or Nothing.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassTaxRateListAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String)
            ' Convenience form for callers that run one tax-rate lookup at a time and need no
            ' state in the completion handler.
            Me.ProductClassTaxRateListAsync(iProductClassID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassTaxRateListAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductClassTaxRateListOperationCompleted Is Nothing) Then
                Me.ProductClassTaxRateListOperationCompleted = AddressOf Me.OnProductClassTaxRateListOperationCompleted
            End If
            ' userState travels with the call untouched and comes back in
            ' ProductClassTaxRateListCompletedEventArgs. Passing the class id, or the requesting
            ' control, here lets the handler match each reply to its request.
            Me.InvokeAsync("ProductClassTaxRateList", New Object() {iProductClassID, strDealerCode}, Me.ProductClassTaxRateListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassTaxRateListOperationCompleted(ByVal arg As Object)
            ' The reply is discarded unless ProductClassTaxRateListCompleted has a subscriber when
            ' it arrives. Attaching the handler before calling the Async method avoids missing a
            ' fast reply.
            If (Not (Me.ProductClassTaxRateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassTaxRateListCompleted(Me, New ProductClassTaxRateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceSetUpList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceSetUpList(ByVal iProductID As Integer, ByVal isupplierID As Integer, ByVal dEffectiveDate As Date, ByVal bFuture As Integer, ByVal strDealerCode As String) As DataSet
            ' Five values are sent, in this order: product id, supplier id, effective date,
            ' bFuture, dealer code. bFuture is typed Integer, so it crosses the wire as an integer
            ' element, not a boolean. A call (15, 4, someDate, 1, "D1") yields the array {15, 4,
            ' someDate, 1, "D1"}.
            Dim results() As Object = Me.Invoke("ProductPriceSetUpList", New Object() {iProductID, isupplierID, dEffectiveDate, bFuture, strDealerCode})
            ' The DataSet is returned exactly as deserialized; nothing on this side filters or
            ' checks its tables.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceSetUpListAsync(ByVal iProductID As Integer, ByVal isupplierID As Integer, ByVal dEffectiveDate As Date, ByVal bFuture As Integer, ByVal strDealerCode As String)
            ' Passes all five values through unchanged and adds Nothing as the state object.
            Me.ProductPriceSetUpListAsync(iProductID, isupplierID, dEffectiveDate, bFuture, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceSetUpListAsync(ByVal iProductID As Integer, ByVal isupplierID As Integer, ByVal dEffectiveDate As Date, ByVal bFuture As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Once set, the delegate stays on this proxy instance, so repeated price-setup
            ' requests from the same instance reuse one callback.
            If (Me.ProductPriceSetUpListOperationCompleted Is Nothing) Then
                Me.ProductPriceSetUpListOperationCompleted = AddressOf Me.OnProductPriceSetUpListOperationCompleted
            End If
            ' The Date goes through XML serialization as a date-time value, so its Kind (local,
            ' UTC or unspecified) affects how the server reads it.
            Me.InvokeAsync("ProductPriceSetUpList", New Object() {iProductID, isupplierID, dEffectiveDate, bFuture, strDealerCode}, Me.ProductPriceSetUpListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceSetUpListOperationCompleted(ByVal arg As Object)
            ' With no handler on ProductPriceSetUpListCompleted, the async call still runs on the
            ' server but its DataSet never reaches the caller.
            If (Not (Me.ProductPriceSetUpListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceSetUpListCompleted(Me, New ProductPriceSetUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCheckEffectiveDate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCheckEffectiveDate(ByVal dtSelectedDate As Date, ByVal iProductID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As DataSet
            ' The date comes first here, followed by product id, ProductTypeID and dealer code. In
            ' ProductPriceSetUpList the date is third, so argument arrays cannot be reused between
            ' these two operations.
            Dim results() As Object = Me.Invoke("ProductPriceCheckEffectiveDate", New Object() {dtSelectedDate, iProductID, ProductTypeID, strDealerCode})
            ' The answer to the effective-date check comes back as a DataSet, like every other
            ' operation here, and the caller must read it from the tables.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCheckEffectiveDateAsync(ByVal dtSelectedDate As Date, ByVal iProductID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            ' Keeps the four values in the same order as the blocking call and supplies Nothing
            ' for userState.
            Me.ProductPriceCheckEffectiveDateAsync(dtSelectedDate, iProductID, ProductTypeID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCheckEffectiveDateAsync(ByVal dtSelectedDate As Date, ByVal iProductID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductPriceCheckEffectiveDateOperationCompleted Is Nothing) Then
                ' The shared delegate is kept only after its first assignment, so the field check
                ' runs on every call but the assignment runs once.
                Me.ProductPriceCheckEffectiveDateOperationCompleted = AddressOf Me.OnProductPriceCheckEffectiveDateOperationCompleted
            End If
            ' The array must keep the date-first order of the blocking
            ' ProductPriceCheckEffectiveDate call, because both are serialized against the same
            ' method's parameter list.
            Me.InvokeAsync("ProductPriceCheckEffectiveDate", New Object() {dtSelectedDate, iProductID, ProductTypeID, strDealerCode}, Me.ProductPriceCheckEffectiveDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceCheckEffectiveDateOperationCompleted(ByVal arg As Object)
            ' Any exception from the server call is found in invokeArgs.Error and passed into the
            ' event arguments, never thrown from here.
            If (Not (Me.ProductPriceCheckEffectiveDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceCheckEffectiveDateCompleted(Me, New ProductPriceCheckEffectiveDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCheckEffectiveDateServer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCheckEffectiveDateServer(ByVal iProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As DataSet
            ' This variant takes no date, only the product id, PriceTypeID and dealer code as
            ' three positional values. Any date logic therefore has to happen on the server side.
            Dim results() As Object = Me.Invoke("ProductPriceCheckEffectiveDateServer", New Object() {iProductID, PriceTypeID, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCheckEffectiveDateServerAsync(ByVal iProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String)
            ' The three values keep their order, and Nothing is added as the state object.
            Me.ProductPriceCheckEffectiveDateServerAsync(iProductID, PriceTypeID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCheckEffectiveDateServerAsync(ByVal iProductID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductPriceCheckEffectiveDateServerOperationCompleted Is Nothing) Then
                Me.ProductPriceCheckEffectiveDateServerOperationCompleted = AddressOf Me.OnProductPriceCheckEffectiveDateServerOperationCompleted
            End If
            ' The name "ProductPriceCheckEffectiveDateServer" differs from the previous operation
            ' only by its suffix. Mistyping it here would send the request to a different
            ' operation's metadata.
            Me.InvokeAsync("ProductPriceCheckEffectiveDateServer", New Object() {iProductID, PriceTypeID, strDealerCode}, Me.ProductPriceCheckEffectiveDateServerOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceCheckEffectiveDateServerOperationCompleted(ByVal arg As Object)
            ' ProductPriceCheckEffectiveDateServerCompletedEvent is Nothing until a handler is
            ' added with AddHandler or a Handles clause.
            If (Not (Me.ProductPriceCheckEffectiveDateServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceCheckEffectiveDateServerCompleted(Me, New ProductPriceCheckEffectiveDateServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchByTrackableNumber", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchByTrackableNumber(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As DataSet
            ' The trackable number is sent as a String, so a value such as "00123" keeps its
            ' leading zeros, which an Integer parameter would drop.
            Dim results() As Object = Me.Invoke("ProductSearchByTrackableNumber", New Object() {sTrackableNumber, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchByTrackableNumberAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String)
            ' Searches started without state cannot be told apart in
            ' ProductSearchByTrackableNumberCompleted if several are running at once.
            Me.ProductSearchByTrackableNumberAsync(sTrackableNumber, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchByTrackableNumberAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchByTrackableNumberOperationCompleted Is Nothing) Then
                Me.ProductSearchByTrackableNumberOperationCompleted = AddressOf Me.OnProductSearchByTrackableNumberOperationCompleted
            End If
            ' A typical use is passing the scanned number itself as userState, so the handler can
            ' check that a reply belongs to the most recent scan.
            Me.InvokeAsync("ProductSearchByTrackableNumber", New Object() {sTrackableNumber, strDealerCode}, Me.ProductSearchByTrackableNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchByTrackableNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchByTrackableNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured at InvokeAsync time, so a handler
                ' started from a UI thread can update controls directly.
                RaiseEvent ProductSearchByTrackableNumberCompleted(Me, New ProductSearchByTrackableNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchFullText", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchFullText(ByVal sNameAsWordPhraseSentence As String, ByVal sProductCategoryName As String, ByVal iRestrictiveLevel As Integer, ByVal strDealerCode As String) As DataSet
            ' Four values are sent: search text, category name, iRestrictiveLevel and dealer code.
            ' Both text values are sent as given; nothing here trims or validates them.
            Dim results() As Object = Me.Invoke("ProductSearchFullText", New Object() {sNameAsWordPhraseSentence, sProductCategoryName, iRestrictiveLevel, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchFullTextAsync(ByVal sNameAsWordPhraseSentence As String, ByVal sProductCategoryName As String, ByVal iRestrictiveLevel As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as userState and keeps the four search arguments in their original
            ' order.
            Me.ProductSearchFullTextAsync(sNameAsWordPhraseSentence, sProductCategoryName, iRestrictiveLevel, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchFullTextAsync(ByVal sNameAsWordPhraseSentence As String, ByVal sProductCategoryName As String, ByVal iRestrictiveLevel As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchFullTextOperationCompleted Is Nothing) Then
                Me.ProductSearchFullTextOperationCompleted = AddressOf Me.OnProductSearchFullTextOperationCompleted
            End If
            ' Overlapping full-text searches each complete through the same cached delegate. Their
            ' UserState values are the only way the handler can pair each reply with its query.
            Me.InvokeAsync("ProductSearchFullText", New Object() {sNameAsWordPhraseSentence, sProductCategoryName, iRestrictiveLevel, strDealerCode}, Me.ProductSearchFullTextOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchFullTextOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to ProductSearchFullTextCompleted, the search results are
            ' lost when they arrive.
            If (Not (Me.ProductSearchFullTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchFullTextCompleted(Me, New ProductSearchFullTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetTariffDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTariffDetails(ByVal iProductID As Integer, ByVal strDealerCode As String) As DataSet
            ' GetTariffDetails and TariffProductList take the same two values, product id and
            ' dealer code, so the operation name string is the only thing that tells them apart on
            ' the wire.
            Dim results() As Object = Me.Invoke("GetTariffDetails", New Object() {iProductID, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTariffDetailsAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards to the state-taking overload with Nothing.
            Me.GetTariffDetailsAsync(iProductID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTariffDetailsAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetTariffDetailsOperationCompleted Is Nothing) Then
                Me.GetTariffDetailsOperationCompleted = AddressOf Me.OnGetTariffDetailsOperationCompleted
            End If
            ' The product id and dealer code are sent in the same order as in GetTariffDetails,
            ' and completion goes through GetTariffDetailsOperationCompleted.
            Me.InvokeAsync("GetTariffDetails", New Object() {iProductID, strDealerCode}, Me.GetTariffDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTariffDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTariffDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should inspect the Error and Cancelled values carried in
                ' GetTariffDetailsCompletedEventArgs before reading any result.
                RaiseEvent GetTariffDetailsCompleted(Me, New GetTariffDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TariffProductList(ByVal iProductID As Integer, ByVal strDealerCode As String) As DataSet
            Dim results() As Object = Me.Invoke("TariffProductList", New Object() {iProductID, strDealerCode})
            ' The tariff product list arrives as a DataSet at index 0, cast the same way as every
            ' other operation in this class.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TariffProductListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.TariffProductListAsync(iProductID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TariffProductListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TariffProductListOperationCompleted Is Nothing) Then
                Me.TariffProductListOperationCompleted = AddressOf Me.OnTariffProductListOperationCompleted
            End If
            ' Uses its own delegate field, separate from GetTariffDetails, even though the
            ' argument arrays have the same shape.
            Me.InvokeAsync("TariffProductList", New Object() {iProductID, strDealerCode}, Me.TariffProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTariffProductListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TariffProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' TariffProductListCompleted receives the four values copied from the protocol
                ' arguments, in the same order as every other handler here.
                RaiseEvent TariffProductListCompleted(Me, New TariffProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProductFindProductClass", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TariffProductFindProductClass(ByVal dsProduct As DataSet, ByVal strDealerCode As String) As DataSet
            ' A whole DataSet is serialized into the request, so the server works on a copy. Any
            ' changes it makes reach the caller only through the returned DataSet; dsProduct
            ' itself is left unchanged.
            Dim results() As Object = Me.Invoke("TariffProductFindProductClass", New Object() {dsProduct, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TariffProductFindProductClassAsync(ByVal dsProduct As DataSet, ByVal strDealerCode As String)
            ' Passes the product DataSet through unchanged and supplies Nothing as the state
            ' object.
            Me.TariffProductFindProductClassAsync(dsProduct, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TariffProductFindProductClassAsync(ByVal dsProduct As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TariffProductFindProductClassOperationCompleted Is Nothing) Then
                Me.TariffProductFindProductClassOperationCompleted = AddressOf Me.OnTariffProductFindProductClassOperationCompleted
            End If
            ' dsProduct is serialized when the request is sent, so changing it after this call
            ' returns may or may not affect what the server receives. Leave it unchanged until the
            ' completion event fires.
            Me.InvokeAsync("TariffProductFindProductClass", New Object() {dsProduct, strDealerCode}, Me.TariffProductFindProductClassOperationCompleted, userState)
        End Sub
        
        Private Sub OnTariffProductFindProductClassOperationCompleted(ByVal arg As Object)
            If (Not (Me.TariffProductFindProductClassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned DataSet reaches subscribers inside
                ' TariffProductFindProductClassCompletedEventArgs and is a new object, not
                ' dsProduct.
                RaiseEvent TariffProductFindProductClassCompleted(Me, New TariffProductFindProductClassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProductSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TariffProductSave(ByVal dsProduct As DataSet, ByVal strDealerCode As String) As DataSet
            ' The save sends the whole DataSet and returns a separate one. Values set by the
            ' server, such as generated keys, can be read only from the result, not from
            ' dsProduct.
            Dim results() As Object = Me.Invoke("TariffProductSave", New Object() {dsProduct, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TariffProductSaveAsync(ByVal dsProduct As DataSet, ByVal strDealerCode As String)
            ' Supplies Nothing as userState, so a handler that must match a save to its data has
            ' to use the other overload.
            Me.TariffProductSaveAsync(dsProduct, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TariffProductSaveAsync(ByVal dsProduct As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TariffProductSaveOperationCompleted Is Nothing) Then
                Me.TariffProductSaveOperationCompleted = AddressOf Me.OnTariffProductSaveOperationCompleted
            End If
            ' Passing dsProduct itself as userState lets the completion handler merge the returned
            ' DataSet back into the original it came from.
            Me.InvokeAsync("TariffProductSave", New Object() {dsProduct, strDealerCode}, Me.TariffProductSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTariffProductSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.TariffProductSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save shows up only in the Error value carried by
                ' TariffProductSaveCompletedEventArgs. Unless a handler checks it, the failure
                ' goes unnoticed.
                RaiseEvent TariffProductSaveCompleted(Me, New TariffProductSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AdditionalCommissionProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdditionalCommissionProductList(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As DataSet
            ' This list is keyed by iConnectionDefinitionID rather than a product id. For example,
            ' id 42 with dealer code "D1" sends {42, "D1"}.
            Dim results() As Object = Me.Invoke("AdditionalCommissionProductList", New Object() {iConnectionDefinitionID, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AdditionalCommissionProductListAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as userState and otherwise forwards both values unchanged.
            Me.AdditionalCommissionProductListAsync(iConnectionDefinitionID, strDealerCode, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AdditionalCommissionProductListAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AdditionalCommissionProductListOperationCompleted Is Nothing) Then
                Me.AdditionalCommissionProductListOperationCompleted = AddressOf Me.OnAdditionalCommissionProductListOperationCompleted
            End If
            ' Follows the same single-cached-delegate pattern, through
            ' AdditionalCommissionProductListOperationCompleted.
            Me.InvokeAsync("AdditionalCommissionProductList", New Object() {iConnectionDefinitionID, strDealerCode}, Me.AdditionalCommissionProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdditionalCommissionProductListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdditionalCommissionProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The commission product list reaches subscribers through
                ' AdditionalCommissionProductListCompletedEventArgs together with the error,
                ' cancellation flag and state from the finished call.
                RaiseEvent AdditionalCommissionProductListCompleted(Me, New AdditionalCommissionProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
