' Client-side SOAP proxy members of wsMain for customer lookups, customer connections, customer
' emailing lists, supplier and product-supplier listings and supplier cost data, each ending in a
' DataSet from the remote wsMain service. Most operations here come as a blocking function that
' calls Invoke and casts the first result to DataSet, plus two Async overloads, where the shorter
' one forwards Nothing as userState. The longer Async overload stores a completion delegate in a
' per-operation field on first use and hands it to InvokeAsync. When the call ends, the matching
' On...OperationCompleted method turns the InvokeCompletedEventArgs into an operation-specific
' event args object and raises the matching ...Completed event. Three of the calls carry the
' cCalritroAuthenticationValue SOAP header, so that member has to be set before they run.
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
        Public Overloads Sub CustomerSearchSaleAdvancedAsync(ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created the first time and kept in this field, so later
            ' calls reuse it. Every pending CustomerSearchSaleAdvanced call on this proxy shares
            ' it, and only userState tells those calls apart.
            If (Me.CustomerSearchSaleAdvancedOperationCompleted Is Nothing) Then
                Me.CustomerSearchSaleAdvancedOperationCompleted = AddressOf Me.OnCustomerSearchSaleAdvancedOperationCompleted
            End If
            ' The arguments must be listed in the exact order of the web method's parameters,
            ' because the wrapped literal request is built from them by position. Birthday is a
            ' Date value type and can't be Nothing, so an unset value goes out as the minimum
            ' Date. InvokeAsync returns at once and later runs the delegate through the
            ' synchronization context that was current at this call, so a call started on a UI
            ' thread raises its event on that thread.
            Me.InvokeAsync("CustomerSearchSaleAdvanced", New Object() {Name, Postcode, Mobile, CustomerCode, Company, Phone, Street, Birthday, City, CountryID, Active, CustomerTypeID, strDealerCode}, Me.CustomerSearchSaleAdvancedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the asynchronous request finishes. arg is the InvokeCompletedEventArgs built
        ''' by the base class.
        ''' </summary>
        Private Sub OnCustomerSearchSaleAdvancedOperationCompleted(ByVal arg As Object)
            ' CustomerSearchSaleAdvancedCompletedEvent is the backing delegate VB creates for the
            ' event, so this test is true only while at least one handler is attached. With no
            ' handler, the result is dropped, and so is any Error.
            If (Not (Me.CustomerSearchSaleAdvancedCompletedEvent) Is Nothing) Then
                ' The cast can't fail for calls started by the Async overload above, because
                ' InvokeAsync always hands this kind of argument to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, Results holds the DataSet at index 0. Error, Cancelled and UserState
                ' are passed on unchanged, so a handler should check for a fault or a cancellation
                ' before it reads the data. An exception from the async call ends up in Error
                ' instead of being thrown at the caller.
                RaiseEvent CustomerSearchSaleAdvancedCompleted(Me, New CustomerSearchSaleAdvancedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSaleForID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerSearchSaleForID(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This blocks the calling thread until the reply arrives, so on the UI thread the form
            ' stops responding meanwhile. A server fault raises SoapException and a transport
            ' failure raises WebException. The SoapHeader attribute sends the
            ' cCalritroAuthenticationValue member as a header, using its value at the moment of
            ' the call.
            Dim results() As Object = Me.Invoke("CustomerSearchSaleForID", New Object() {CustomerID, strDealerCode})
            ' Invoke returns the return value first, followed by any ByRef outputs, and this
            ' operation has none. CType on Nothing yields Nothing, so if the service sends no
            ' DataSet the caller gets Nothing and no exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchSaleForIDAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as userState. A handler then can't tell overlapping calls apart, so
            ' the three-argument overload is the one to use when more than one request may be in
            ' flight.
            Me.CustomerSearchSaleForIDAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchSaleForIDAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy setup of the delegate as for the other operations. Assigning it again
            ' would only store an equivalent delegate.
            If (Me.CustomerSearchSaleForIDOperationCompleted Is Nothing) Then
                Me.CustomerSearchSaleForIDOperationCompleted = AddressOf Me.OnCustomerSearchSaleForIDOperationCompleted
            End If
            ' CustomerID and strDealerCode become two child elements of the
            ' CustomerSearchSaleForID request, in this order. This asynchronous path also sends
            ' the authentication header, because InvokeAsync reads the SoapHeader attribute on the
            ' synchronous method of the same name.
            Me.InvokeAsync("CustomerSearchSaleForID", New Object() {CustomerID, strDealerCode}, Me.CustomerSearchSaleForIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the synchronization context captured when CustomerSearchSaleForIDAsync was
        ''' called.
        ''' </summary>
        Private Sub OnCustomerSearchSaleForIDOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome is discarded. The request still went to the server
            ' and did its work there.
            If (Not (Me.CustomerSearchSaleForIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever object the caller passed to the Async overload, or Nothing
                ' for the two-argument form. Handlers can use it to match a reply to its request.
                RaiseEvent CustomerSearchSaleForIDCompleted(Me, New CustomerSearchSaleForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSaleForIDWithCreditTerms", RequestElementName:="CustomerSearchSaleForIDWithCreditTerms", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerSearchSaleForIDWithCreditTermsResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethodAttribute(MessageName:="CustomerSearchSaleForID1")>  _
        Public Function CustomerSearchSaleForID(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerSearchSaleForIDWithCreditTermsResult")> System.Data.DataSet
            ' Invoke looks up the method metadata by the name given here, which is the MessageName
            ' CustomerSearchSaleForID1 and not the overloaded VB name. On the wire, the request
            ' element and SOAP action are CustomerSearchSaleForIDWithCreditTerms, and the DataSet
            ' comes back in CustomerSearchSaleForIDWithCreditTermsResult. Changing the string here
            ' without the MessageName, or the reverse, breaks the lookup. Like the two-argument
            ' overload, this call sends the cCalritroAuthenticationValue header.
            Dim results() As Object = Me.Invoke("CustomerSearchSaleForID1", New Object() {CustomerID, bCheckCreditTerms, strDealerCode})
            ' bCheckCreditTerms only changes what the service is asked for. The reply is handled
            ' the same way as in the two-argument overload.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchSaleForID1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            ' The Async method names use the 1 suffix because VB overloads can't be told apart
            ' once they are mapped to event names. This overload passes Nothing as userState.
            Me.CustomerSearchSaleForID1Async(CustomerID, bCheckCreditTerms, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchSaleForID1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' This operation gets its own delegate field, separate from the two-argument
            ' CustomerSearchSaleForID, so the two kinds of completion never share an event.
            If (Me.CustomerSearchSaleForID1OperationCompleted Is Nothing) Then
                Me.CustomerSearchSaleForID1OperationCompleted = AddressOf Me.OnCustomerSearchSaleForID1OperationCompleted
            End If
            ' The string has to match the MessageName key, not the element name
            ' CustomerSearchSaleForIDWithCreditTerms. Otherwise the base class can't find the
            ' method's serialization details.
            Me.InvokeAsync("CustomerSearchSaleForID1", New Object() {CustomerID, bCheckCreditTerms, strDealerCode}, Me.CustomerSearchSaleForID1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CustomerSearchSaleForID1Completed, so a handler attached to
        ''' CustomerSearchSaleForIDCompleted never sees replies from the credit-terms variant.
        ''' </summary>
        Private Sub OnCustomerSearchSaleForID1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchSaleForID1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the caller cancelled this request with CancelAsync and
                ' the same userState. In that case Results should not be relied on.
                RaiseEvent CustomerSearchSaleForID1Completed(Me, New CustomerSearchSaleForID1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="CustomerTypeList1"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerTypeListOverRide", RequestElementName:="CustomerTypeListOverRide", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerTypeListOverRideResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerTypeList(ByVal CurtomerID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerTypeListOverRideResult")> System.Data.DataSet
            ' CustomerTypeList1 is the MessageName key for this method, and the server operation
            ' is CustomerTypeListOverRide. The parameter named CurtomerID is sent under that exact
            ' element name, so renaming it changes the request the service receives. There is no
            ' SoapHeader attribute here, so this call goes out without the
            ' cCalritroAuthenticationValue header.
            Dim results() As Object = Me.Invoke("CustomerTypeList1", New Object() {CurtomerID, strDealerCode})
            ' The reply element is CustomerTypeListOverRideResult, as the return-value attribute
            ' shows. Its content is read back as the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerTypeList1Async(ByVal CurtomerID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, which gives up the ability to cancel this particular
            ' request by its state object.
            Me.CustomerTypeList1Async(CurtomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerTypeList1Async(ByVal CurtomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field holds a SendOrPostCallback built from the private handler below.
            If (Me.CustomerTypeList1OperationCompleted Is Nothing) Then
                Me.CustomerTypeList1OperationCompleted = AddressOf Me.OnCustomerTypeList1OperationCompleted
            End If
            ' The key must again be CustomerTypeList1, the same as in the blocking call, so both
            ' paths share one set of serialization metadata.
            Me.InvokeAsync("CustomerTypeList1", New Object() {CurtomerID, strDealerCode}, Me.CustomerTypeList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs only for requests started through CustomerTypeList1Async. The blocking
        ''' CustomerTypeList never comes here.
        ''' </summary>
        Private Sub OnCustomerTypeList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerTypeList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args object receives Results whole, and its own properties decide how
                ' the DataSet is read out.
                RaiseEvent CustomerTypeList1Completed(Me, New CustomerTypeList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerConnectionSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerConnectionSelect(ByVal CustomerID As Integer, ByVal bActive As Boolean, ByVal bClawedBack As Boolean, ByVal bExpired As Boolean, ByVal bAll As Boolean, ByVal IMEI As String, ByVal PhoneNumber As String, ByVal bTerminated As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The nine arguments are sent by position, so when the service's parameter list
            ' changes, this array, the signature and both Async overloads must be changed
            ' together. The Booleans bActive, bClawedBack, bExpired, bAll and bTerminated are
            ' value types and are always sent as true or false. IMEI and PhoneNumber are sent as
            ' strings. No authentication header is attached.
            Dim results() As Object = Me.Invoke("CustomerConnectionSelect", New Object() {CustomerID, bActive, bClawedBack, bExpired, bAll, IMEI, PhoneNumber, bTerminated, strDealerCode})
            ' A Nothing reply comes back as Nothing. A reply that isn't a DataSet would make CType
            ' throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerConnectionSelectAsync(ByVal CustomerID As Integer, ByVal bActive As Boolean, ByVal bClawedBack As Boolean, ByVal bExpired As Boolean, ByVal bAll As Boolean, ByVal IMEI As String, ByVal PhoneNumber As String, ByVal bTerminated As Boolean, ByVal strDealerCode As String)
            ' This convenience overload has the same nine arguments, with Nothing added as
            ' userState.
            Me.CustomerConnectionSelectAsync(CustomerID, bActive, bClawedBack, bExpired, bAll, IMEI, PhoneNumber, bTerminated, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerConnectionSelectAsync(ByVal CustomerID As Integer, ByVal bActive As Boolean, ByVal bClawedBack As Boolean, ByVal bExpired As Boolean, ByVal bAll As Boolean, ByVal IMEI As String, ByVal PhoneNumber As String, ByVal bTerminated As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is stored once per proxy instance, so each wsMain object has its own
            ' callback field for this operation.
            If (Me.CustomerConnectionSelectOperationCompleted Is Nothing) Then
                Me.CustomerConnectionSelectOperationCompleted = AddressOf Me.OnCustomerConnectionSelectOperationCompleted
            End If
            ' Calls that overlap on one proxy need distinct userState objects, because the base
            ' class tracks pending asynchronous calls by that object.
            Me.InvokeAsync("CustomerConnectionSelect", New Object() {CustomerID, bActive, bClawedBack, bExpired, bAll, IMEI, PhoneNumber, bTerminated, strDealerCode}, Me.CustomerConnectionSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The outcome reaches callers only through CustomerConnectionSelectCompleted.
        ''' </summary>
        Private Sub OnCustomerConnectionSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerConnectionSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On a failure, such as a SOAP fault or a network error, Error is set and Results
                ' can't be used.
                RaiseEvent CustomerConnectionSelectCompleted(Me, New CustomerConnectionSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForEmailing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerListForEmailing(ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This call also carries the cCalritroAuthenticationValue header, read when the
            ' request is built.
            Dim results() As Object = Me.Invoke("CustomerListForEmailing", New Object() {CustomerID, EmailTypeID, strDealerCode})
            ' Index 0 is the DataSet the service returns for the given CustomerID, EmailTypeID and
            ' strDealerCode.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerListForEmailingAsync(ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String)
            ' Defers to the four-argument overload with Nothing as userState.
            Me.CustomerListForEmailingAsync(CustomerID, EmailTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerListForEmailingAsync(ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is separate from the other operations, so emailing-list
            ' completions are routed only to their own handler.
            If (Me.CustomerListForEmailingOperationCompleted Is Nothing) Then
                Me.CustomerListForEmailingOperationCompleted = AddressOf Me.OnCustomerListForEmailingOperationCompleted
            End If
            ' InvokeAsync reads the SoapHeader attribute on CustomerListForEmailing, so the
            ' asynchronous request carries the header value that was current when this line ran.
            Me.InvokeAsync("CustomerListForEmailing", New Object() {CustomerID, EmailTypeID, strDealerCode}, Me.CustomerListForEmailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished CustomerListForEmailing request, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnCustomerListForEmailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerListForEmailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets this proxy as sender, so one handler can serve several proxies.
                RaiseEvent CustomerListForEmailingCompleted(Me, New CustomerListForEmailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListSuppliersWithSuppliedProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListSuppliersWithSuppliedProduct(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierTypeID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' CountryID, ProductID, SupplierTypeID and Active go out as integers and a Boolean, so
            ' 0 or False is always sent and can't stand for a missing value. This operation sends
            ' no SoapHeader.
            Dim results() As Object = Me.Invoke("ListSuppliersWithSuppliedProduct", New Object() {CountryID, ProductID, SupplierTypeID, Active, strDealerCode})
            ' As elsewhere, only the first slot of results is used.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListSuppliersWithSuppliedProductAsync(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierTypeID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the full overload.
            Me.ListSuppliersWithSuppliedProductAsync(CountryID, ProductID, SupplierTypeID, Active, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListSuppliersWithSuppliedProductAsync(ByVal CountryID As Integer, ByVal ProductID As Integer, ByVal SupplierTypeID As Integer, ByVal Active As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The same create-once pattern; the delegate points at the private handler just below.
            If (Me.ListSuppliersWithSuppliedProductOperationCompleted Is Nothing) Then
                Me.ListSuppliersWithSuppliedProductOperationCompleted = AddressOf Me.OnListSuppliersWithSuppliedProductOperationCompleted
            End If
            ' The request returns immediately. Its DataSet reaches only handlers of
            ' ListSuppliersWithSuppliedProductCompleted.
            Me.InvokeAsync("ListSuppliersWithSuppliedProduct", New Object() {CountryID, ProductID, SupplierTypeID, Active, strDealerCode}, Me.ListSuppliersWithSuppliedProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a subscriber, the supplier list fetched by this request is thrown away.
        ''' </summary>
        Private Sub OnListSuppliersWithSuppliedProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListSuppliersWithSuppliedProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight into the
                ' operation-specific args type.
                RaiseEvent ListSuppliersWithSuppliedProductCompleted(Me, New ListSuppliersWithSuppliedProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionBySupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCommissionBySupplierList(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iSupplierID and iProductID are sent as given. How the service treats 0 for either
            ' one isn't decided in this code. No authentication header goes with this call.
            Dim results() As Object = Me.Invoke("ProductCommissionBySupplierList", New Object() {iSupplierID, iProductID, strDealerCode})
            ' An empty or absent DataSet is returned as received, or as Nothing. No further
            ' checking is done here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionBySupplierListAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Uses Nothing as userState.
            Me.ProductCommissionBySupplierListAsync(iSupplierID, iProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCommissionBySupplierListAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is stored in its own field for this operation, as with the others.
            If (Me.ProductCommissionBySupplierListOperationCompleted Is Nothing) Then
                Me.ProductCommissionBySupplierListOperationCompleted = AddressOf Me.OnProductCommissionBySupplierListOperationCompleted
            End If
            ' The argument order matches the synchronous call, with iSupplierID first and then
            ' iProductID and strDealerCode.
            Me.InvokeAsync("ProductCommissionBySupplierList", New Object() {iSupplierID, iProductID, strDealerCode}, Me.ProductCommissionBySupplierListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised on the context captured at the start of the call, which on a UI thread lets
        ''' handlers update controls directly.
        ''' </summary>
        Private Sub OnProductCommissionBySupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCommissionBySupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args come from the base class's completion data and nothing is added
                ' to them.
                RaiseEvent ProductCommissionBySupplierListCompleted(Me, New ProductCommissionBySupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuppliersProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuppliersProductList(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SuppliersProductList takes the same three arguments as
            ' ProductCommissionBySupplierList but is a different server operation. The name string
            ' chooses the operation, not the argument shape.
            Dim results() As Object = Me.Invoke("SuppliersProductList", New Object() {iSupplierID, iProductID, strDealerCode})
            ' The cast assumes the first result is a DataSet or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuppliersProductListAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Nothing as userState means this request can't be picked out later for CancelAsync.
            Me.SuppliersProductListAsync(iSupplierID, iProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuppliersProductListAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is assigned only if the field is still empty.
            If (Me.SuppliersProductListOperationCompleted Is Nothing) Then
                Me.SuppliersProductListOperationCompleted = AddressOf Me.OnSuppliersProductListOperationCompleted
            End If
            ' Each call sends a separate request. Overlapping ones are not merged.
            Me.InvokeAsync("SuppliersProductList", New Object() {iSupplierID, iProductID, strDealerCode}, Me.SuppliersProductListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after SuppliersProductList finishes asynchronously.
        ''' </summary>
        Private Sub OnSuppliersProductListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuppliersProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error before reading the result.
                RaiseEvent SuppliersProductListCompleted(Me, New SuppliersProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListActiveProductSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListActiveProductSupplier(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This is a third operation with the supplier-and-product argument shape, called by
            ' its own name and with no authentication header.
            Dim results() As Object = Me.Invoke("ListActiveProductSupplier", New Object() {iSupplierID, iProductID, strDealerCode})
            ' The return value is taken from results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListActiveProductSupplierAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as userState to the four-argument overload.
            Me.ListActiveProductSupplierAsync(iSupplierID, iProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListActiveProductSupplierAsync(ByVal iSupplierID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets up the completion delegate for this operation once.
            If (Me.ListActiveProductSupplierOperationCompleted Is Nothing) Then
                Me.ListActiveProductSupplierOperationCompleted = AddressOf Me.OnListActiveProductSupplierOperationCompleted
            End If
            ' The arguments are sent in the declared order, and the reply arrives through the
            ' handler below.
            Me.InvokeAsync("ListActiveProductSupplier", New Object() {iSupplierID, iProductID, strDealerCode}, Me.ListActiveProductSupplierOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called for asynchronous ListActiveProductSupplier requests only.
        ''' </summary>
        Private Sub OnListActiveProductSupplierOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListActiveProductSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no subscribers the event is not raised and the reply is lost.
                RaiseEvent ListActiveProductSupplierCompleted(Me, New ListActiveProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostForSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCostForSynchronizing(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' EffectiveDate is a Date and is serialized as a date-time value. Because it can't be
            ' Nothing, an unset date goes out as the minimum Date. Latest is always sent as true
            ' or false, alongside iProductSupplierID and strDealerCode.
            Dim results() As Object = Me.Invoke("ProductSupplierCostForSynchronizing", New Object() {iProductSupplierID, EffectiveDate, Latest, strDealerCode})
            ' The reply is read back the same way as for every other operation here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostForSynchronizingAsync(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as userState and keeps the other four arguments in order.
            Me.ProductSupplierCostForSynchronizingAsync(iProductSupplierID, EffectiveDate, Latest, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostForSynchronizingAsync(ByVal iProductSupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and reused for later synchronizing requests.
            If (Me.ProductSupplierCostForSynchronizingOperationCompleted Is Nothing) Then
                Me.ProductSupplierCostForSynchronizingOperationCompleted = AddressOf Me.OnProductSupplierCostForSynchronizingOperationCompleted
            End If
            ' EffectiveDate is passed as given, with any time-of-day part it carries.
            Me.InvokeAsync("ProductSupplierCostForSynchronizing", New Object() {iProductSupplierID, EffectiveDate, Latest, strDealerCode}, Me.ProductSupplierCostForSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data for ProductSupplierCostForSynchronizing requests.
        ''' </summary>
        Private Sub OnProductSupplierCostForSynchronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSupplierCostForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error tell a handler whether the cost data in Results can be used.
                RaiseEvent ProductSupplierCostForSynchronizingCompleted(Me, New ProductSupplierCostForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostListForID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCostListForID(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the product-supplier ID and strDealerCode are sent. This call has no date or
            ' flag, unlike ProductSupplierCostForSynchronizing.
            Dim results() As Object = Me.Invoke("ProductSupplierCostListForID", New Object() {iProductSupplierID, strDealerCode})
            ' The cost list comes back as the first element of results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.ProductSupplierCostListForIDAsync(iProductSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the handler delegate on first use and keeps it for later calls.
            If (Me.ProductSupplierCostListForIDOperationCompleted Is Nothing) Then
                Me.ProductSupplierCostListForIDOperationCompleted = AddressOf Me.OnProductSupplierCostListForIDOperationCompleted
            End If
            ' Returns as soon as the request has started, and the DataSet arrives through the
            ' event.
            Me.InvokeAsync("ProductSupplierCostListForID", New Object() {iProductSupplierID, strDealerCode}, Me.ProductSupplierCostListForIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductSupplierCostListForIDAsync.
        ''' </summary>
        Private Sub OnProductSupplierCostListForIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSupplierCostListForIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler gets the DataSet from the event args only after checking that no Error
                ' was reported and the call wasn't cancelled.
                RaiseEvent ProductSupplierCostListForIDCompleted(Me, New ProductSupplierCostListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
