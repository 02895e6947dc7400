' Calls a remote SOAP web service and returns each of its operations' results to the caller as a
' DataSet, filtered by integer IDs, flags and a dealer code string. Each operation comes in two
' forms. A blocking function hands its arguments to the inherited Invoke and casts the first
' returned value. A pair of Async overloads start the same request through InvokeAsync and return
' at once. Each async operation shares one completion delegate per instance, created on first use,
' which wraps the library's InvokeCompletedEventArgs in an operation-specific args object and
' raises that operation's Completed event. A handler must be attached before the response arrives,
' or the result is dropped.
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
        ''' Declares a document/literal call with wrapped parameters: the arguments become child
        ''' elements, named after the parameters, of one request element in the service namespace.
        ''' The action string goes in the SOAPAction header, so renaming a parameter or editing the
        ''' action changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierListAlt", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierListAlt(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string and maps the array to
            ' parameters by position, so the order must follow the signature. A SOAP fault or
            ' transport failure is thrown from here, and nothing is returned.
            Dim results() As Object = Me.Invoke("ProductSupplierListAlt", New Object() {iProductID, iSupplierID, strDealerCode})
            ' Index 0 holds the return value; any ByRef values would follow, and this method has
            ' none. A nil result yields Nothing, and a value of another type makes CType throw
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event reports UserState as Nothing and a
        ''' handler cannot tell overlapping calls made this way apart.
        ''' </summary>
        Public Overloads Sub ProductSupplierListAltAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            Me.ProductSupplierListAltAsync(iProductID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductSupplierListAltAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built once per instance and reused by every later
            ' ProductSupplierListAlt async call.
            If (Me.ProductSupplierListAltOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions are routed through this
                ' object's event and not through another client's.
                Me.ProductSupplierListAltOperationCompleted = AddressOf Me.OnProductSupplierListAltOperationCompleted
            End If
            ' Returns immediately. The delegate runs once when a response, fault or cancellation
            ' arrives, and it is posted through the synchronization context captured when the call
            ' starts, so a UI caller gets it back on its own thread. userState is handed back
            ' unchanged and is also the token CancelAsync accepts.
            Me.InvokeAsync("ProductSupplierListAlt", New Object() {iProductID, iSupplierID, strDealerCode}, Me.ProductSupplierListAltOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs supplied by the base class; this method only
        ''' repackages it.
        ''' </summary>
        Private Sub OnProductSupplierListAltOperationCompleted(ByVal arg As Object)
            ' ProductSupplierListAltCompletedEvent is the backing delegate Visual Basic keeps for
            ' the ProductSupplierListAltCompleted event. It is Nothing when no handler is
            ' attached, and then the result and any error are discarded without notice.
            If (Not (Me.ProductSupplierListAltCompletedEvent) Is Nothing) Then
                ' InvokeAsync reports completion with this type, so the cast from Object is
                ' expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they are. A handler
                ' should look at Error and Cancelled before reading the DataSet, because a failed
                ' call carries no usable result.
                RaiseEvent ProductSupplierListAltCompleted(Me, New ProductSupplierListAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the other operations, but the wrapped request element carries seven
        ''' children in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierSearch(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' For ProductID 5, SupplierID 0, DepartmentID 2, ProductCategoryID 9, Active True,
            ' ProductName "A" and dealer code "D1", the array is {5, 0, 2, 9, True, "A", "D1"}.
            ' Active is written as an XML boolean, not as a number.
            Dim results() As Object = Me.Invoke("ProductSupplierSearch", New Object() {ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode})
            ' The cast depends on the service answering with a DataSet schema plus data; the
            ' serializer rebuilds it before the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, just as the other single-purpose overloads do.
        ''' </summary>
        Public Overloads Sub ProductSupplierSearchAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String)
            Me.ProductSupplierSearchAsync(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductSupplierSearchAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the shared ProductSupplierSearch completion delegate, so repeated
            ' calls don't allocate new delegates.
            If (Me.ProductSupplierSearchOperationCompleted Is Nothing) Then
                Me.ProductSupplierSearchOperationCompleted = AddressOf Me.OnProductSupplierSearchOperationCompleted
            End If
            ' The argument array must match the synchronous call exactly, since both paths resolve
            ' the same SOAP metadata by the same name.
            Me.InvokeAsync("ProductSupplierSearch", New Object() {ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode}, Me.ProductSupplierSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierSearchOperationCompleted(ByVal arg As Object)
            ' If no handler listens to ProductSupplierSearchCompleted, the finished search result
            ' is thrown away.
            If (Not (Me.ProductSupplierSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured when InvokeAsync started, so
                ' handlers can update UI-bound data directly.
                RaiseEvent ProductSupplierSearchCompleted(Me, New ProductSupplierSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal call whose six parameters are sent as same-named elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductwithProductSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductwithProductSupplier(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' CountryID comes first here, unlike the product-first order of the search call, so
            ' swapping positions would silently send IDs to the wrong elements.
            Dim results() As Object = Me.Invoke("ListProductwithProductSupplier", New Object() {CountryID, SupplierID, DepartmentID, ProductCategoryID, Active, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListProductwithProductSupplierAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing.
            Me.ListProductwithProductSupplierAsync(CountryID, SupplierID, DepartmentID, ProductCategoryID, Active, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ListProductwithProductSupplierAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per operation: this one serves only ListProductwithProductSupplier
            ' completions.
            If (Me.ListProductwithProductSupplierOperationCompleted Is Nothing) Then
                Me.ListProductwithProductSupplierOperationCompleted = AddressOf Me.OnListProductwithProductSupplierOperationCompleted
            End If
            ' Packs the same six values in the same order as the blocking call.
            Me.InvokeAsync("ListProductwithProductSupplier", New Object() {CountryID, SupplierID, DepartmentID, ProductCategoryID, Active, strDealerCode}, Me.ListProductwithProductSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnListProductwithProductSupplierOperationCompleted(ByVal arg As Object)
            ' With no subscriber, completion, error and cancellation all pass unnoticed.
            If (Not (Me.ListProductwithProductSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds ListProductwithProductSupplierCompletedEventArgs from the four values the
                ' base class reports.
                RaiseEvent ListProductwithProductSupplierCompleted(Me, New ListProductwithProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the dealer code as its only input, so the request element has one child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassTrackingList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassTrackingList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A one-element array; a Nothing dealer code is still passed positionally, and how it
            ' is written is left to the serializer.
            Dim results() As Object = Me.Invoke("ProductClassTrackingList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState, forwarding Nothing.
        ''' </summary>
        Public Overloads Sub ProductClassTrackingListAsync(ByVal strDealerCode As String)
            Me.ProductClassTrackingListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductClassTrackingListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Shared delegate for ProductClassTrackingList, created only on the first async
            ' request.
            If (Me.ProductClassTrackingListOperationCompleted Is Nothing) Then
                Me.ProductClassTrackingListOperationCompleted = AddressOf Me.OnProductClassTrackingListOperationCompleted
            End If
            ' Starts the request and returns; the result reaches callers only through
            ' ProductClassTrackingListCompleted.
            Me.InvokeAsync("ProductClassTrackingList", New Object() {strDealerCode}, Me.ProductClassTrackingListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassTrackingListOperationCompleted(ByVal arg As Object)
            ' Guards the raise so that a missing handler causes no failure, only a lost result.
            If (Not (Me.ProductClassTrackingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassTrackingListCompleted(Me, New ProductClassTrackingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter operation with ProductClassID ahead of the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassTrackingListForClass", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassTrackingListForClass(ByVal ProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For class 7 and dealer "D1", the array is {7, "D1"}, sent as ProductClassID and
            ' strDealerCode elements.
            Dim results() As Object = Me.Invoke("ProductClassTrackingListForClass", New Object() {ProductClassID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ProductClassTrackingListForClassAsync(ByVal ProductClassID As Integer, ByVal strDealerCode As String)
            Me.ProductClassTrackingListForClassAsync(ProductClassID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductClassTrackingListForClassAsync(ByVal ProductClassID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ProductClassTrackingListForClass completion delegate once and keeps it
            ' for later calls.
            If (Me.ProductClassTrackingListForClassOperationCompleted Is Nothing) Then
                Me.ProductClassTrackingListForClassOperationCompleted = AddressOf Me.OnProductClassTrackingListForClassOperationCompleted
            End If
            ' Argument order must match the blocking overload so that both produce the same wire
            ' message.
            Me.InvokeAsync("ProductClassTrackingListForClass", New Object() {ProductClassID, strDealerCode}, Me.ProductClassTrackingListForClassOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassTrackingListForClassOperationCompleted(ByVal arg As Object)
            ' Skips raising when nobody subscribed.
            If (Not (Me.ProductClassTrackingListForClassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassTrackingListForClassCompleted(Me, New ProductClassTrackingListForClassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six-parameter operation: five integers followed by the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCommissionCashBackList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceCommissionCashBackList(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal ConnectionDuration As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For CountryID 1, ProductID 20, SupplierID 3, SiteID 4, ConnectionDuration 12 and
            ' dealer "D1", the array is {1, 20, 3, 4, 12, "D1"}, and each value becomes the
            ' like-named element.
            Dim results() As Object = Me.Invoke("ProductPriceCommissionCashBackList", New Object() {CountryID, ProductID, SupplierID, SiteID, ConnectionDuration, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductPriceCommissionCashBackListAsync(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal ConnectionDuration As Integer, ByVal strDealerCode As String)
            ' Convenience overload; a userState of Nothing is passed on.
            Me.ProductPriceCommissionCashBackListAsync(CountryID, ProductID, SupplierID, SiteID, ConnectionDuration, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductPriceCommissionCashBackListAsync(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal ConnectionDuration As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductPriceCommissionCashBackListOperationCompleted Is Nothing) Then
                Me.ProductPriceCommissionCashBackListOperationCompleted = AddressOf Me.OnProductPriceCommissionCashBackListOperationCompleted
            End If
            ' Uses the ProductPriceCommissionCashBackList delegate prepared just above, so
            ' completion always goes through its own handler.
            Me.InvokeAsync("ProductPriceCommissionCashBackList", New Object() {CountryID, ProductID, SupplierID, SiteID, ConnectionDuration, strDealerCode}, Me.ProductPriceCommissionCashBackListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceCommissionCashBackListOperationCompleted(ByVal arg As Object)
            ' A result that arrives with no subscriber is dropped.
            If (Not (Me.ProductPriceCommissionCashBackListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceCommissionCashBackListCompleted(Me, New ProductPriceCommissionCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter category lookup keyed by ProductCategoryID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryList(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array follows declaration order: the category ID, then the dealer code.
            Dim results() As Object = Me.Invoke("ProductCategoryList", New Object() {ProductCategoryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryListAsync(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.ProductCategoryListAsync(ProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductCategoryListAsync(ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryListOperationCompleted Is Nothing) Then
                Me.ProductCategoryListOperationCompleted = AddressOf Me.OnProductCategoryListOperationCompleted
            End If
            ' Reuses the cached ProductCategoryList delegate on every call after the first.
            Me.InvokeAsync("ProductCategoryList", New Object() {ProductCategoryID, strDealerCode}, Me.ProductCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryListOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when ProductCategoryListCompleted has no handlers.
            If (Not (Me.ProductCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryListCompleted(Me, New ProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters; bIntangible is declared Integer, so its element carries an XML int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListforTransfer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryListforTransfer(ByVal ProductCategoryID As Integer, ByVal bIntangible As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Passing 1 as bIntangible sends the number 1, not a boolean true; the server's schema
            ' decides how it is read.
            Dim results() As Object = Me.Invoke("ProductCategoryListforTransfer", New Object() {ProductCategoryID, bIntangible, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryListforTransferAsync(ByVal ProductCategoryID As Integer, ByVal bIntangible As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ProductCategoryListforTransferAsync(ProductCategoryID, bIntangible, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductCategoryListforTransferAsync(ByVal ProductCategoryID As Integer, ByVal bIntangible As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryListforTransferOperationCompleted Is Nothing) Then
                Me.ProductCategoryListforTransferOperationCompleted = AddressOf Me.OnProductCategoryListforTransferOperationCompleted
            End If
            ' The three values go in the same order as the synchronous call.
            Me.InvokeAsync("ProductCategoryListforTransfer", New Object() {ProductCategoryID, bIntangible, strDealerCode}, Me.ProductCategoryListforTransferOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryListforTransferOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the ProductCategoryListforTransfer result is discarded.
            If (Not (Me.ProductCategoryListforTransferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryListforTransferCompleted(Me, New ProductCategoryListforTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters, with SupplierID first and the dealer code last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListForSupplier_Network", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryListForSupplier_Network(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For supplier 3, country 1, network 8, product type 2 and dealer "D1", the array is
            ' {3, 1, 8, 2, "D1"}.
            Dim results() As Object = Me.Invoke("ProductCategoryListForSupplier_Network", New Object() {SupplierID, CountryID, NetworkID, ProductType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryListForSupplier_NetworkAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.ProductCategoryListForSupplier_NetworkAsync(SupplierID, CountryID, NetworkID, ProductType, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductCategoryListForSupplier_NetworkAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryListForSupplier_NetworkOperationCompleted Is Nothing) Then
                Me.ProductCategoryListForSupplier_NetworkOperationCompleted = AddressOf Me.OnProductCategoryListForSupplier_NetworkOperationCompleted
            End If
            ' Starts the request with the shared delegate for this operation; the underscore in
            ' the operation name is part of the name string Invoke looks up.
            Me.InvokeAsync("ProductCategoryListForSupplier_Network", New Object() {SupplierID, CountryID, NetworkID, ProductType, strDealerCode}, Me.ProductCategoryListForSupplier_NetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryListForSupplier_NetworkOperationCompleted(ByVal arg As Object)
            ' Raises nothing when ProductCategoryListForSupplier_NetworkCompleted has no handlers.
            If (Not (Me.ProductCategoryListForSupplier_NetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryListForSupplier_NetworkCompleted(Me, New ProductCategoryListForSupplier_NetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four-parameter form; it shares its .NET name with the five-parameter overload below but
        ''' not its wire message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryTangibleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryTangibleList(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Uses the plain name, which resolves to this four-argument operation's metadata.
            Dim results() As Object = Me.Invoke("ProductCategoryTangibleList", New Object() {SupplierID, CountryID, ProductCategoryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryTangibleListAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.ProductCategoryTangibleListAsync(SupplierID, CountryID, ProductCategoryID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductCategoryTangibleListAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryTangibleListOperationCompleted Is Nothing) Then
                Me.ProductCategoryTangibleListOperationCompleted = AddressOf Me.OnProductCategoryTangibleListOperationCompleted
            End If
            ' Completions of this form raise only ProductCategoryTangibleListCompleted.
            Me.InvokeAsync("ProductCategoryTangibleList", New Object() {SupplierID, CountryID, ProductCategoryID, strDealerCode}, Me.ProductCategoryTangibleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryTangibleListOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the result is lost.
            If (Not (Me.ProductCategoryTangibleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryTangibleListCompleted(Me, New ProductCategoryTangibleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and response element names are set explicitly, so the wire message is
        ''' ProductCategoryTangibleActiveList even though the .NET method is called
        ''' ProductCategoryTangibleList. The MessageName keeps the two overloads apart in the
        ''' client's metadata.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryTangibleActiveList", RequestElementName:="ProductCategoryTangibleActiveList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductCategoryTangibleActiveListResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="ProductCategoryTangibleList1")>  _
        Public Function ProductCategoryTangibleList(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean) As <System.Xml.Serialization.XmlElementAttribute("ProductCategoryTangibleActiveListResult")> System.Data.DataSet
            ' The name string must equal the MessageName "ProductCategoryTangibleList1", because
            ' the two overloads share a .NET name and Invoke finds metadata by this string. The
            ' return value is read from the ProductCategoryTangibleActiveListResult element named
            ' on the return type.
            Dim results() As Object = Me.Invoke("ProductCategoryTangibleList1", New Object() {SupplierID, CountryID, ProductCategoryID, strDealerCode, bActive})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Has its own Async name, delegate and event, so a five-argument call never raises
        ''' ProductCategoryTangibleListCompleted.
        ''' </summary>
        Public Overloads Sub ProductCategoryTangibleList1Async(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean)
            Me.ProductCategoryTangibleList1Async(SupplierID, CountryID, ProductCategoryID, strDealerCode, bActive, Nothing)
        End Sub
        
        ''' <summary>
        ''' bActive goes last, after the dealer code, just as in the synchronous overload.
        ''' </summary>
        Public Overloads Sub ProductCategoryTangibleList1Async(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductCategoryID As Integer, ByVal strDealerCode As String, ByVal bActive As Boolean, ByVal userState As Object)
            ' This delegate is separate from the four-parameter one; sharing them would send
            ' completions to the wrong event.
            If (Me.ProductCategoryTangibleList1OperationCompleted Is Nothing) Then
                Me.ProductCategoryTangibleList1OperationCompleted = AddressOf Me.OnProductCategoryTangibleList1OperationCompleted
            End If
            ' Uses the same MessageName string as the blocking overload, so both resolve to the
            ' active-list operation.
            Me.InvokeAsync("ProductCategoryTangibleList1", New Object() {SupplierID, CountryID, ProductCategoryID, strDealerCode, bActive}, Me.ProductCategoryTangibleList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the five-argument form only.
        ''' </summary>
        Private Sub OnProductCategoryTangibleList1OperationCompleted(ByVal arg As Object)
            ' Skips raising when ProductCategoryTangibleList1Completed has no handlers.
            If (Not (Me.ProductCategoryTangibleList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results in ProductCategoryTangibleList1CompletedEventArgs, matching
                ' the event's own type.
                RaiseEvent ProductCategoryTangibleList1Completed(Me, New ProductCategoryTangibleList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-parameter operation taking only the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A one-element array holding the dealer code; the DataSet comes back at index 0.
            Dim results() As Object = Me.Invoke("ReconciliationTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ReconciliationTypeListAsync(ByVal strDealerCode As String)
            Me.ReconciliationTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReconciliationTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the ReconciliationTypeList completion delegate on first use and reuses it
            ' afterwards.
            If (Me.ReconciliationTypeListOperationCompleted Is Nothing) Then
                Me.ReconciliationTypeListOperationCompleted = AddressOf Me.OnReconciliationTypeListOperationCompleted
            End If
            ' Returns at once; the DataSet reaches callers only through
            ' ReconciliationTypeListCompleted.
            Me.InvokeAsync("ReconciliationTypeList", New Object() {strDealerCode}, Me.ReconciliationTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationTypeListOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reconciliation result is discarded silently.
            If (Not (Me.ReconciliationTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into
                ' ReconciliationTypeListCompletedEventArgs and raises the event with this client
                ' as the sender.
                RaiseEvent ReconciliationTypeListCompleted(Me, New ReconciliationTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
