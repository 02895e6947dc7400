' Client-side proxy methods for a SOAP web service, each turning one remote operation into a local
' call that returns a DataSet. Every operation follows the same path: a synchronous function hands
' its arguments, in declaration order, to Invoke and casts the first result. A short async
' overload forwards to a longer one, which starts InvokeAsync with a per-operation completion
' delegate. That delegate's handler converts the generic completion arguments into a typed event.
' The delegate fields are created lazily and shared by all async calls of one operation.
' EmployeeList, both overloads, and GetEmployeeList also rely on the cCalritroAuthenticationValue
' member being filled before the call.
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
        Inherits Global.System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductListAddOn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductListAddOn(ByVal iProductID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name passed in and writes the three
            ' arguments, in array order, as children of the wrapped request element. It then posts
            ' the request and blocks until the response is read. A SOAP fault or transport error
            ' comes back as a thrown exception, not as a return value.
            Dim results() As Object = Me.Invoke("ProductListAddOn", New Object() {iProductID, iSiteID, strDealerCode})
            ' Invoke returns the method's return value first, followed by any ByRef values; this
            ' method has none, so element 0 is the whole answer. CType returns Nothing when the
            ' response carried no DataSet, so callers should test for Nothing before reading
            ' Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductListAddOnAsync(ByVal iProductID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwarding with userState Nothing means the completed event reports Nothing as
            ' UserState. Several calls started this way cannot be told apart by that token in the
            ' handler.
            Me.ProductListAddOnAsync(iProductID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductListAddOnAsync(ByVal iProductID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first async call and stored in the field. Every later
            ' ProductListAddOn async call reuses that same callback instead of allocating a new
            ' one.
            If (Me.ProductListAddOnOperationCompleted Is Nothing) Then
                Me.ProductListAddOnOperationCompleted = AddressOf Me.OnProductListAddOnOperationCompleted
            End If
            ' Returns at once without waiting for the reply. The argument array must keep the same
            ' order as the synchronous call. When the exchange finishes, InvokeAsync passes
            ' InvokeCompletedEventArgs to the stored delegate, and userState travels along
            ' unchanged.
            Me.InvokeAsync("ProductListAddOn", New Object() {iProductID, iSiteID, strDealerCode}, Me.ProductListAddOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because the delegate InvokeAsync accepts is a
        ''' SendOrPostCallback. The real argument is always the InvokeCompletedEventArgs built by
        ''' the base class.
        ''' </summary>
        Private Sub OnProductListAddOnOperationCompleted(ByVal arg As Object)
            ' ProductListAddOnCompletedEvent is the backing field Visual Basic generates for the
            ' ProductListAddOnCompleted event. It is Nothing while no handler is attached, and in
            ' that case the reply is dropped without building event arguments.
            If (Not (Me.ProductListAddOnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are. A failed or
                ' cancelled call still raises the event, so a handler has to look at Error and
                ' Cancelled before using the results.
                RaiseEvent ProductListAddOnCompleted(Me, New ProductListAddOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProduct(ByVal ProductID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Arguments go out in the order ProductID, DealerID, DealerCode. Swapping ProductID
            ' and DealerID here would still compile, since both are Integer, but the values would
            ' reach the service under the wrong element names.
            Dim results() As Object = Me.Invoke("GetProduct", New Object() {ProductID, DealerID, DealerCode})
            ' As with the other functions, element 0 of the Invoke result is the DataSet. It is
            ' Nothing when the service sent none back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductAsync(ByVal ProductID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String)
            ' Same forwarding as the other short async overloads: a Nothing userState is passed on
            ' as the caller's token.
            Me.GetProductAsync(ProductID, DealerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductAsync(ByVal ProductID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazily binds OnGetProductOperationCompleted once. The field stays set for the life
            ' of this proxy instance.
            If (Me.GetProductOperationCompleted Is Nothing) Then
                Me.GetProductOperationCompleted = AddressOf Me.OnGetProductOperationCompleted
            End If
            ' The array must list ProductID, DealerID, DealerCode in the same order as GetProduct.
            ' The name "GetProduct" must match the method's name, because Invoke and InvokeAsync
            ' locate metadata by it.
            Me.InvokeAsync("GetProduct", New Object() {ProductID, DealerID, DealerCode}, Me.GetProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductOperationCompleted(ByVal arg As Object)
            ' Without an attached GetProductCompleted handler, the outcome of the call, including
            ' any error, is silently discarded.
            If (Not (Me.GetProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductCompleted(Me, New GetProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeader("cCalritroAuthenticationValue")> _
        Public Function EmployeeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute sends whatever cCalritroAuthenticationValue holds when the
            ' call is made. Set it first, because a Nothing value leaves the header out. Only this
            ' method, its SiteID overload and GetEmployeeList carry this header; every other call
            ' in this class sends none.
            Dim results() As Object = Me.Invoke("EmployeeList", New Object() {strDealerCode})
            ' Only the header differs from the plain calls. Reading and casting the result works
            ' exactly as in ProductListAddOn.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeListAsync(ByVal strDealerCode As String)
            ' Calls the two-argument overload below, not the SiteID overload. The SiteID version
            ' has its own EmployeeList1Async name.
            Me.EmployeeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' This delegate field belongs to the single-argument EmployeeList only. The SiteID
            ' overload keeps a separate EmployeeList1OperationCompleted field.
            If (Me.EmployeeListOperationCompleted Is Nothing) Then
                Me.EmployeeListOperationCompleted = AddressOf Me.OnEmployeeListOperationCompleted
            End If
            ' The operation name "EmployeeList" selects the overload whose MessageName defaults to
            ' its own name, which is the single-string version. The SiteID overload is reached
            ' only through "EmployeeList1".
            Me.InvokeAsync("EmployeeList", New Object() {strDealerCode}, Me.EmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeListOperationCompleted(ByVal arg As Object)
            ' Handlers attached to EmployeeListCompleted see only single-argument EmployeeList
            ' results. Replies from the SiteID overload raise EmployeeList1Completed instead.
            If (Not (Me.EmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeListCompleted(Me, New EmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeListLogin", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeListLogin(ByVal UserName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' UserName comes first and strDealerCode second in the request. Both are strings, so a
            ' swap here would go unnoticed by the compiler.
            Dim results() As Object = Me.Invoke("EmployeeListLogin", New Object() {UserName, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeListLoginAsync(ByVal UserName As String, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, just as the other short overloads do.
            Me.EmployeeListLoginAsync(UserName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeListLoginAsync(ByVal UserName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeListLoginOperationCompleted Is Nothing) Then
                Me.EmployeeListLoginOperationCompleted = AddressOf Me.OnEmployeeListLoginOperationCompleted
            End If
            ' The argument array must match the synchronous EmployeeListLogin order: UserName,
            ' then strDealerCode.
            Me.InvokeAsync("EmployeeListLogin", New Object() {UserName, strDealerCode}, Me.EmployeeListLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeListLoginOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists. Otherwise the completed login lookup
            ' is ignored.
            If (Not (Me.EmployeeListLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeListLoginCompleted(Me, New EmployeeListLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoginAuditList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginAuditList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal WithNonSystem As Boolean, ByVal IsSuccessful As Integer, ByVal OrderBy As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' All eight arguments are sent by position, so the array must follow the parameter
            ' list exactly. FromDate and ToDate are serialized as XML date-time values, and
            ' IsSuccessful is sent as an integer, not a Boolean.
            Dim results() As Object = Me.Invoke("LoginAuditList", New Object() {EmployeeID, SiteID, FromDate, ToDate, WithNonSystem, IsSuccessful, OrderBy, strDealerCode})
            ' Casts the first result to a DataSet. A missing result gives Nothing rather than an
            ' empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoginAuditListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal WithNonSystem As Boolean, ByVal IsSuccessful As Integer, ByVal OrderBy As Boolean, ByVal strDealerCode As String)
            ' The nine-argument overload receives the same eight values plus a Nothing userState.
            Me.LoginAuditListAsync(EmployeeID, SiteID, FromDate, ToDate, WithNonSystem, IsSuccessful, OrderBy, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoginAuditListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal WithNonSystem As Boolean, ByVal IsSuccessful As Integer, ByVal OrderBy As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LoginAuditListOperationCompleted Is Nothing) Then
                Me.LoginAuditListOperationCompleted = AddressOf Me.OnLoginAuditListOperationCompleted
            End If
            ' Keeps the same eight-value order as the synchronous LoginAuditList. Adding or
            ' reordering a parameter means changing this array, the synchronous array and both
            ' signatures together.
            Me.InvokeAsync("LoginAuditList", New Object() {EmployeeID, SiteID, FromDate, ToDate, WithNonSystem, IsSuccessful, OrderBy, strDealerCode}, Me.LoginAuditListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginAuditListOperationCompleted(ByVal arg As Object)
            ' The handler is skipped entirely when nothing is subscribed to
            ' LoginAuditListCompleted.
            If (Not (Me.LoginAuditListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginAuditListCompleted(Me, New LoginAuditListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeSaveLogin", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeSaveLogin(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsEmployee is serialized into the request body along with the other values. The
            ' DataSet returned is a new object read from the response, so changes the service
            ' makes are not reflected in dsEmployee itself.
            Dim results() As Object = Me.Invoke("EmployeeSaveLogin", New Object() {EmployeeID, bAccountLocked, dsEmployee, strDealerCode})
            ' Element 0 holds the service's reply DataSet, or Nothing when none was sent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeSaveLoginAsync(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes all four values plus a Nothing userState on to the full async overload.
            Me.EmployeeSaveLoginAsync(EmployeeID, bAccountLocked, dsEmployee, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeSaveLoginAsync(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeSaveLoginOperationCompleted Is Nothing) Then
                Me.EmployeeSaveLoginOperationCompleted = AddressOf Me.OnEmployeeSaveLoginOperationCompleted
            End If
            ' dsEmployee is serialized when the request is written, which happens after this
            ' method returns. Changing it before the call completes can therefore affect what is
            ' sent.
            Me.InvokeAsync("EmployeeSaveLogin", New Object() {EmployeeID, bAccountLocked, dsEmployee, strDealerCode}, Me.EmployeeSaveLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeSaveLoginOperationCompleted(ByVal arg As Object)
            ' Raises EmployeeSaveLoginCompleted only when a handler is attached. A failed save is
            ' otherwise unreported.
            If (Not (Me.EmployeeSaveLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeSaveLoginCompleted(Me, New EmployeeSaveLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeListBySite", RequestElementName:="EmployeeListBySite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="EmployeeListBySiteResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeader("cCalritroAuthenticationValue"), _
         System.Web.Services.WebMethodAttribute(MessageName:="EmployeeList1")> _
        Public Function EmployeeList(ByVal SiteID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("EmployeeListBySiteResult")> System.Data.DataSet
            ' Two methods share the Visual Basic name EmployeeList, so the string given to Invoke
            ' must be the MessageName "EmployeeList1". The attributes make the wire request
            ' element EmployeeListBySite and the result element EmployeeListBySiteResult.
            Dim results() As Object = Me.Invoke("EmployeeList1", New Object() {SiteID, strDealerCode})
            ' The cast reads the value mapped from the EmployeeListBySiteResult element. It is
            ' Nothing if that element was absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeList1Async(ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' The SiteID overload's async pair is named EmployeeList1Async. Callers must use this
            ' name and listen on EmployeeList1Completed, not EmployeeListCompleted.
            Me.EmployeeList1Async(SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeList1Async(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This field is separate from EmployeeListOperationCompleted, so each EmployeeList
            ' overload completes through its own handler.
            If (Me.EmployeeList1OperationCompleted Is Nothing) Then
                Me.EmployeeList1OperationCompleted = AddressOf Me.OnEmployeeList1OperationCompleted
            End If
            ' The SiteID overload also sends the cCalritroAuthenticationValue header, as the
            ' synchronous EmployeeList does.
            Me.InvokeAsync("EmployeeList1", New Object() {SiteID, strDealerCode}, Me.EmployeeList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeList1OperationCompleted(ByVal arg As Object)
            ' EmployeeList1CompletedEvent is the backing field of the EmployeeList1Completed
            ' event. When it is Nothing, the reply is discarded.
            If (Not (Me.EmployeeList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeList1Completed(Me, New EmployeeList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerMangerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerMangerList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only strDealerCode. The two-argument DealerMangerList overload is a different
            ' operation on the wire.
            Dim results() As Object = Me.Invoke("DealerMangerList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerMangerListAsync(ByVal strDealerCode As String)
            ' Forwards to the two-argument DealerMangerListAsync, whose second argument is the
            ' userState, not the Boolean of the search overload.
            Me.DealerMangerListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerMangerListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerMangerListOperationCompleted Is Nothing) Then
                Me.DealerMangerListOperationCompleted = AddressOf Me.OnDealerMangerListOperationCompleted
            End If
            ' "DealerMangerList" selects the single-argument overload. The bForDealerSearch
            ' version must be reached through "DealerMangerList1".
            Me.InvokeAsync("DealerMangerList", New Object() {strDealerCode}, Me.DealerMangerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerMangerListOperationCompleted(ByVal arg As Object)
            ' Only subscribed DealerMangerListCompleted handlers receive the outcome.
            If (Not (Me.DealerMangerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerMangerListCompleted(Me, New DealerMangerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerMangerListForDealerSearch", RequestElementName:="DealerMangerListForDealerSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DealerMangerListForDealerSearchResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethodAttribute(MessageName:="DealerMangerList1")> _
        Public Function DealerMangerList(ByVal bForDealerSearch As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DealerMangerListForDealerSearchResult")> System.Data.DataSet
            ' As with EmployeeList, the Invoke name is the MessageName "DealerMangerList1". On the
            ' wire the request element is DealerMangerListForDealerSearch and the result comes
            ' from DealerMangerListForDealerSearchResult.
            Dim results() As Object = Me.Invoke("DealerMangerList1", New Object() {bForDealerSearch, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerMangerList1Async(ByVal bForDealerSearch As Boolean, ByVal strDealerCode As String)
            ' The async pair for the Boolean overload is named DealerMangerList1Async, and its
            ' outcome arrives through DealerMangerList1Completed.
            Me.DealerMangerList1Async(bForDealerSearch, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerMangerList1Async(ByVal bForDealerSearch As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerMangerList1OperationCompleted Is Nothing) Then
                Me.DealerMangerList1OperationCompleted = AddressOf Me.OnDealerMangerList1OperationCompleted
            End If
            ' bForDealerSearch must stay first and strDealerCode second, matching the synchronous
            ' DealerMangerList(Boolean, String).
            Me.InvokeAsync("DealerMangerList1", New Object() {bForDealerSearch, strDealerCode}, Me.DealerMangerList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerMangerList1OperationCompleted(ByVal arg As Object)
            ' A reply is dropped when no handler is attached to DealerMangerList1Completed.
            If (Not (Me.DealerMangerList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerMangerList1Completed(Me, New DealerMangerList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerManagersForProspectiveRenewal", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerManagersForProspectiveRenewal(ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the dealer code as the single request child element and blocks until the
            ' DataSet reply is read.
            Dim results() As Object = Me.Invoke("DealerManagersForProspectiveRenewal", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerManagersForProspectiveRenewalAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing userState to the two-argument async overload below.
            Me.DealerManagersForProspectiveRenewalAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerManagersForProspectiveRenewalAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerManagersForProspectiveRenewalOperationCompleted Is Nothing) Then
                Me.DealerManagersForProspectiveRenewalOperationCompleted = AddressOf Me.OnDealerManagersForProspectiveRenewalOperationCompleted
            End If
            ' Uses the operation name exactly as in the synchronous call, so both forms reach the
            ' same service operation.
            Me.InvokeAsync("DealerManagersForProspectiveRenewal", New Object() {strDealerCode}, Me.DealerManagersForProspectiveRenewalOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerManagersForProspectiveRenewalOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when DealerManagersForProspectiveRenewalCompleted has
            ' no handler.
            If (Not (Me.DealerManagersForProspectiveRenewalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerManagersForProspectiveRenewalCompleted(Me, New DealerManagersForProspectiveRenewalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeGroupList(ByVal EmployeeGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' EmployeeGroupID is sent first and strDealerCode second. The service receives them
            ' under those parameter names.
            Dim results() As Object = Me.Invoke("EmployeeGroupList", New Object() {EmployeeGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeGroupListAsync(ByVal EmployeeGroupID As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as the userState and otherwise passes the arguments straight
            ' through.
            Me.EmployeeGroupListAsync(EmployeeGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeGroupListAsync(ByVal EmployeeGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeGroupListOperationCompleted Is Nothing) Then
                Me.EmployeeGroupListOperationCompleted = AddressOf Me.OnEmployeeGroupListOperationCompleted
            End If
            ' Same two-value order as EmployeeGroupList. The completion goes to
            ' OnEmployeeGroupListOperationCompleted through the cached delegate.
            Me.InvokeAsync("EmployeeGroupList", New Object() {EmployeeGroupID, strDealerCode}, Me.EmployeeGroupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeGroupListOperationCompleted(ByVal arg As Object)
            ' No event is raised, and the reply is lost, when EmployeeGroupListCompleted has no
            ' subscribers.
            If (Not (Me.EmployeeGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeGroupListCompleted(Me, New EmployeeGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeIDsForGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeIDsForGroupList(ByVal GroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' GroupID is sent first, under the element name GroupID, not EmployeeGroupID as in
            ' EmployeeGroupList.
            Dim results() As Object = Me.Invoke("EmployeeIDsForGroupList", New Object() {GroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeIDsForGroupListAsync(ByVal GroupID As Integer, ByVal strDealerCode As String)
            ' Forwards to the full overload with a Nothing userState.
            Me.EmployeeIDsForGroupListAsync(GroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeIDsForGroupListAsync(ByVal GroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeIDsForGroupListOperationCompleted Is Nothing) Then
                Me.EmployeeIDsForGroupListOperationCompleted = AddressOf Me.OnEmployeeIDsForGroupListOperationCompleted
            End If
            ' The array order GroupID, strDealerCode must match the synchronous
            ' EmployeeIDsForGroupList.
            Me.InvokeAsync("EmployeeIDsForGroupList", New Object() {GroupID, strDealerCode}, Me.EmployeeIDsForGroupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeIDsForGroupListOperationCompleted(ByVal arg As Object)
            ' The outcome reaches callers only through EmployeeIDsForGroupListCompleted, and only
            ' if a handler is attached.
            If (Not (Me.EmployeeIDsForGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeIDsForGroupListCompleted(Me, New EmployeeIDsForGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeader("cCalritroAuthenticationValue"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEmployeeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetEmployeeList(ByVal EmployeeID As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order of the attributes does not matter. This call also sends the
            ' cCalritroAuthenticationValue header, so set that member before calling.
            Dim results() As Object = Me.Invoke("GetEmployeeList", New Object() {EmployeeID, bActive, strDealerCode})
            ' Casts the single return value to a DataSet. A fault or transport failure would
            ' already have been thrown by Invoke before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEmployeeListAsync(ByVal EmployeeID As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String)
            ' Forwards EmployeeID, bActive and strDealerCode with a Nothing userState. The header
            ' value is read when the request is written, not here.
            Me.GetEmployeeListAsync(EmployeeID, bActive, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEmployeeListAsync(ByVal EmployeeID As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate on first use and keeps it for every later
            ' GetEmployeeList async call on this instance.
            If (Me.GetEmployeeListOperationCompleted Is Nothing) Then
                Me.GetEmployeeListOperationCompleted = AddressOf Me.OnGetEmployeeListOperationCompleted
            End If
            ' The asynchronous form sends the same header, so set cCalritroAuthenticationValue
            ' before starting the call.
            Me.InvokeAsync("GetEmployeeList", New Object() {EmployeeID, bActive, strDealerCode}, Me.GetEmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmployeeListOperationCompleted(ByVal arg As Object)
            ' GetEmployeeListCompletedEvent is the backing field of GetEmployeeListCompleted. When
            ' no handler is attached, the reply, including any error, is discarded.
            If (Not (Me.GetEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class completion data in GetEmployeeListCompletedEventArgs. The
                ' userState given at the start of the call comes back here, so a handler can match
                ' the reply to its request.
                RaiseEvent GetEmployeeListCompleted(Me, New GetEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
