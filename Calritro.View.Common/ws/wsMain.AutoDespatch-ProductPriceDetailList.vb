' Wraps a remote SOAP service as typed client calls on wsMain, so callers work with integers,
' strings, dates, booleans, XML nodes, DataSets and byte arrays instead of raw XML messages. Each
' operation has a blocking form that sends the request through the inherited Invoke and casts the
' first result. It also has an event-based form that sends the request through InvokeAsync and
' later raises a matching Completed event with the outcome. Each async form keeps one callback
' delegate per operation in a field, creates it on first use and reuses it for every later call on
' the same instance. Each request in this file ends with a dealer code string as its last
' argument.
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
        ''' Starts the CustomerDeliveryStatusList call and returns at once. The result arrives later
        ''' through OnCustomerDeliveryStatusListOperationCompleted, and userState comes back with it
        ''' so a caller can match replies to requests when several are in flight.
        ''' </summary>
        Public Overloads Sub CustomerDeliveryStatusListAsync(ByVal CustomerDeliveryStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only when the field is still Nothing, so the first
            ' call creates it and every later call on this instance reuses the same delegate.
            If (Me.CustomerDeliveryStatusListOperationCompleted Is Nothing) Then
                Me.CustomerDeliveryStatusListOperationCompleted = AddressOf Me.OnCustomerDeliveryStatusListOperationCompleted
            End If
            ' InvokeAsync looks up the operation's SOAP metadata by this name string, so it must
            ' match the synchronous method's name exactly. The array order must follow that
            ' method's parameters: status ID first, dealer code second.
            Me.InvokeAsync("CustomerDeliveryStatusList", New Object() {CustomerDeliveryStatusID, strDealerCode}, Me.CustomerDeliveryStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes. A normal reply, a fault or a cancellation all arrive
        ''' through this single argument.
        ''' </summary>
        Private Sub OnCustomerDeliveryStatusListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome is dropped silently, including any error. A
            ' caller must subscribe before starting the call to see the result.
            If (Not (Me.CustomerDeliveryStatusListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so the Object
                ' parameter is cast back to reach the results, error, cancel flag and state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the reply. Error and Cancelled are passed
                ' on so handlers can tell a failure or cancellation apart from a normal reply
                ' before reading any result.
                RaiseEvent CustomerDeliveryStatusListCompleted(Me, New CustomerDeliveryStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string becomes the SOAPAction header, which the server routes on. Wrapped
        ''' style puts the parameters inside an element named after the method in the request
        ''' namespace, and Literal use sends them as plain schema-described XML. Editing any of
        ''' these strings changes the wire message the server must accept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoDespatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoDespatch(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke blocks until the reply arrives and serializes the array in order as the
            ' method's parameters. When the server returns a SOAP fault or the transport fails, it
            ' raises an exception instead of returning.
            Dim results() As Object = Me.Invoke("AutoDespatch", New Object() {SaleOrderID, strDealerCode})
            ' The return value is element zero of the reply array. For example, SaleOrderID 42
            ' with dealer code "D1" sends {42, "D1"}; if the reply holds true, results(0) is a
            ' boxed True and the function returns True.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state object. The state identifies each pending call, so two
        ''' overlapping calls that both pass Nothing can be refused by the base class; use the
        ''' three-argument overload for concurrent requests.
        ''' </summary>
        Public Overloads Sub AutoDespatchAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.AutoDespatchAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is shared by every AutoDespatch call on this instance; only the
        ''' userState differs between them.
        ''' </summary>
        Public Overloads Sub AutoDespatchAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AutoDespatchOperationCompleted Is Nothing) Then
                Me.AutoDespatchOperationCompleted = AddressOf Me.OnAutoDespatchOperationCompleted
            End If
            ' Sends the same ordered values as the blocking AutoDespatch. The Boolean outcome is
            ' read later from the completion arguments, not returned here.
            Me.InvokeAsync("AutoDespatch", New Object() {SaleOrderID, strDealerCode}, Me.AutoDespatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The only path by which an async AutoDespatch result or failure reaches callers.
        ''' </summary>
        Private Sub OnAutoDespatchOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing delegate avoids building event arguments when nobody is
            ' listening.
            If (Not (Me.AutoDespatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AutoDespatchCompleted(Me, New AutoDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same attribute layout as the other operations; only the action string and method name
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMenu", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenu(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Xml.XmlNode
            ' The reply element is returned as an XmlNode and not mapped onto a typed object, so
            ' callers walk the menu XML themselves.
            Dim results() As Object = Me.Invoke("GetMenu", New Object() {EmployeeId, strDealerCode})
            ' CType is checked at run time even with Option Strict Off. A reply that doesn't hold
            ' an XmlNode raises InvalidCastException here.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state, with the same limit on overlapping calls described for
        ''' AutoDespatchAsync.
        ''' </summary>
        Public Overloads Sub GetMenuAsync(ByVal EmployeeId As Integer, ByVal strDealerCode As String)
            Me.GetMenuAsync(EmployeeId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Created once and shared by every GetMenu call on this instance.
        ''' </summary>
        Public Overloads Sub GetMenuAsync(ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetMenuOperationCompleted Is Nothing) Then
                Me.GetMenuOperationCompleted = AddressOf Me.OnGetMenuOperationCompleted
            End If
            Me.InvokeAsync("GetMenu", New Object() {EmployeeId, strDealerCode}, Me.GetMenuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the XmlNode result together with the error and cancel status for GetMenuCompleted
        ''' handlers.
        ''' </summary>
        Private Sub OnGetMenuOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMenuCompleted(Me, New GetMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as GetMenu, but the reply is read as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMenuDataSet", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenuDataSet(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is rebuilt on this side from the schema and rows serialized in the
            ' reply.
            Dim results() As Object = Me.Invoke("GetMenuDataSet", New Object() {EmployeeId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetMenuDataSetAsync(ByVal EmployeeId As Integer, ByVal strDealerCode As String)
            Me.GetMenuDataSetAsync(EmployeeId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same create-once delegate rule; the stored delegate is what InvokeAsync calls when the
        ''' reply lands.
        ''' </summary>
        Public Overloads Sub GetMenuDataSetAsync(ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetMenuDataSetOperationCompleted Is Nothing) Then
                Me.GetMenuDataSetOperationCompleted = AddressOf Me.OnGetMenuDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetMenuDataSet", New Object() {EmployeeId, strDealerCode}, Me.GetMenuDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMenuDataSetOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached, so an unobserved failure leaves no trace.
            If (Not (Me.GetMenuDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMenuDataSetCompleted(Me, New GetMenuDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A third menu form with the same two inputs, returning the reply as a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMenu1", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenu1(ByVal EmployeeId As Integer, ByVal strDealerCode As String) As String
            Dim results() As Object = Me.Invoke("GetMenu1", New Object() {EmployeeId, strDealerCode})
            ' If element zero is Nothing, CType returns Nothing rather than throwing, so callers
            ' should allow for a null string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMenu1Async(ByVal EmployeeId As Integer, ByVal strDealerCode As String)
            Me.GetMenu1Async(EmployeeId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The menu string arrives later through GetMenu1Completed; userState is returned untouched
        ''' for matching.
        ''' </summary>
        Public Overloads Sub GetMenu1Async(ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetMenu1OperationCompleted Is Nothing) Then
                Me.GetMenu1OperationCompleted = AddressOf Me.OnGetMenu1OperationCompleted
            End If
            Me.InvokeAsync("GetMenu1", New Object() {EmployeeId, strDealerCode}, Me.GetMenu1OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMenu1OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMenu1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMenu1Completed(Me, New GetMenu1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a product ID and dealer code and returns the reply as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, iProductID 7 with dealer code "D1" sends {7, "D1"}. The name string
            ' must stay "ProductList" for Invoke to find this method's metadata.
            Dim results() As Object = Me.Invoke("ProductList", New Object() {iProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.ProductListAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the lazy-delegate pattern; results surface only through ProductListCompleted.
        ''' </summary>
        Public Overloads Sub ProductListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductListOperationCompleted Is Nothing) Then
                Me.ProductListOperationCompleted = AddressOf Me.OnProductListOperationCompleted
            End If
            Me.InvokeAsync("ProductList", New Object() {iProductID, strDealerCode}, Me.ProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductListOperationCompleted(ByVal arg As Object)
            ' No handler means the DataSet or error is discarded.
            If (Not (Me.ProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductListCompleted(Me, New ProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two inputs as ProductList, but bound to a different SOAP action, so the server
        ''' answers with a different data set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSiteContainerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSiteContainerList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Element zero is cast to DataSet; a mismatched reply raises InvalidCastException
            ' here, not at the caller.
            Dim results() As Object = Me.Invoke("ProductSiteContainerList", New Object() {iProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductSiteContainerListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.ProductSiteContainerListAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' One delegate per instance, reused for every ProductSiteContainerList request.
        ''' </summary>
        Public Overloads Sub ProductSiteContainerListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSiteContainerListOperationCompleted Is Nothing) Then
                Me.ProductSiteContainerListOperationCompleted = AddressOf Me.OnProductSiteContainerListOperationCompleted
            End If
            Me.InvokeAsync("ProductSiteContainerList", New Object() {iProductID, strDealerCode}, Me.ProductSiteContainerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSiteContainerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSiteContainerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSiteContainerListCompleted(Me, New ProductSiteContainerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by product type rather than product ID; the integer is sent as-is with no range
        ''' check on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductByTypeList(ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Values go out in the order type ID, dealer code.
            Dim results() As Object = Me.Invoke("ProductByTypeList", New Object() {iProductTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductByTypeListAsync(ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
            Me.ProductByTypeListAsync(iProductTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The stored delegate is reused; userState is handed back unchanged on completion.
        ''' </summary>
        Public Overloads Sub ProductByTypeListAsync(ByVal iProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductByTypeListOperationCompleted Is Nothing) Then
                Me.ProductByTypeListOperationCompleted = AddressOf Me.OnProductByTypeListOperationCompleted
            End If
            Me.InvokeAsync("ProductByTypeList", New Object() {iProductTypeID, strDealerCode}, Me.ProductByTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductByTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductByTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductByTypeListCompleted(Me, New ProductByTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a network ID to the product-type lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTypeListForNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductByTypeListForNetwork(ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both integers are plain Integer, so swapping ProductTypeID and NetworkID would
            ' compile and run but send the wrong keys. The order must stay type, network, dealer
            ' code.
            Dim results() As Object = Me.Invoke("ProductByTypeListForNetwork", New Object() {ProductTypeID, NetworkID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductByTypeListForNetworkAsync(ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            Me.ProductByTypeListForNetworkAsync(ProductTypeID, NetworkID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same create-once callback rule as the other starters.
        ''' </summary>
        Public Overloads Sub ProductByTypeListForNetworkAsync(ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductByTypeListForNetworkOperationCompleted Is Nothing) Then
                Me.ProductByTypeListForNetworkOperationCompleted = AddressOf Me.OnProductByTypeListForNetworkOperationCompleted
            End If
            ' The four-argument overload passes these three values in the same order as the
            ' blocking form.
            Me.InvokeAsync("ProductByTypeListForNetwork", New Object() {ProductTypeID, NetworkID, strDealerCode}, Me.ProductByTypeListForNetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductByTypeListForNetworkOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductByTypeListForNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductByTypeListForNetworkCompleted(Me, New ProductByTypeListForNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return attribute declares the reply element as base64Binary, so the serializer
        ''' decodes the base64 text into the byte array; removing it changes how the element is
        ''' read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTypeByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductByTypeByteList(ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ProductByTypeByteList", New Object() {iProductTypeID, strDealerCode})
            ' The cast yields the decoded bytes. Callers should check for Nothing before reading
            ' the array's length.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ProductByTypeByteListAsync(ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
            Me.ProductByTypeByteListAsync(iProductTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The byte array comes back later inside ProductByTypeByteListCompleted's arguments.
        ''' </summary>
        Public Overloads Sub ProductByTypeByteListAsync(ByVal iProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductByTypeByteListOperationCompleted Is Nothing) Then
                Me.ProductByTypeByteListOperationCompleted = AddressOf Me.OnProductByTypeByteListOperationCompleted
            End If
            Me.InvokeAsync("ProductByTypeByteList", New Object() {iProductTypeID, strDealerCode}, Me.ProductByTypeByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductByTypeByteListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the decoded bytes are thrown away.
            If (Not (Me.ProductByTypeByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductByTypeByteListCompleted(Me, New ProductByTypeByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The price lookup narrows by product, country and site, with the dealer code last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, product 7, country 1, site 3 and dealer "D1" send {7, 1, 3, "D1"}. The
            ' three integers must keep this order because the compiler can't catch a swap.
            Dim results() As Object = Me.Invoke("ProductPriceList", New Object() {iProductID, iCountryID, iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductPriceListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.ProductPriceListAsync(iProductID, iCountryID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is created once and shared by all ProductPriceList calls on this
        ''' instance.
        ''' </summary>
        Public Overloads Sub ProductPriceListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductPriceListOperationCompleted Is Nothing) Then
                Me.ProductPriceListOperationCompleted = AddressOf Me.OnProductPriceListOperationCompleted
            End If
            Me.InvokeAsync("ProductPriceList", New Object() {iProductID, iCountryID, iSiteID, strDealerCode}, Me.ProductPriceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductPriceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceListCompleted(Me, New ProductPriceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends ProductPriceList with application and dealer IDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceListWithPriceBook", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceListWithPriceBook(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iApplicationID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five integers in a row go out positionally: product, country, site, application,
            ' dealer. Any reordering silently changes which keys the server receives.
            Dim results() As Object = Me.Invoke("ProductPriceListWithPriceBook", New Object() {iProductID, iCountryID, iSiteID, iApplicationID, iDealerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductPriceListWithPriceBookAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iApplicationID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String)
            Me.ProductPriceListWithPriceBookAsync(iProductID, iCountryID, iSiteID, iApplicationID, iDealerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The seven-argument overload lets overlapping price-book requests be told apart by
        ''' userState.
        ''' </summary>
        Public Overloads Sub ProductPriceListWithPriceBookAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iApplicationID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductPriceListWithPriceBookOperationCompleted Is Nothing) Then
                Me.ProductPriceListWithPriceBookOperationCompleted = AddressOf Me.OnProductPriceListWithPriceBookOperationCompleted
            End If
            ' Same argument order as the blocking form; only the callback and state are added.
            Me.InvokeAsync("ProductPriceListWithPriceBook", New Object() {iProductID, iCountryID, iSiteID, iApplicationID, iDealerID, strDealerCode}, Me.ProductPriceListWithPriceBookOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceListWithPriceBookOperationCompleted(ByVal arg As Object)
            ' Both the result and any fault are dropped when no handler is attached.
            If (Not (Me.ProductPriceListWithPriceBookCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceListWithPriceBookCompleted(Me, New ProductPriceListWithPriceBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a product ID and dealer code; the tariffs come back as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrePayTariffs", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrePayTariffs(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends {ProductID, strDealerCode}; a fault surfaces as an exception from Invoke.
            Dim results() As Object = Me.Invoke("PrePayTariffs", New Object() {ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PrePayTariffsAsync(ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.PrePayTariffsAsync(ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses one callback for every PrePayTariffs request on this instance.
        ''' </summary>
        Public Overloads Sub PrePayTariffsAsync(ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PrePayTariffsOperationCompleted Is Nothing) Then
                Me.PrePayTariffsOperationCompleted = AddressOf Me.OnPrePayTariffsOperationCompleted
            End If
            Me.InvokeAsync("PrePayTariffs", New Object() {ProductID, strDealerCode}, Me.PrePayTariffsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrePayTariffsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrePayTariffsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PrePayTariffsCompleted(Me, New PrePayTariffsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EffectiveDate is serialized as an xs:dateTime, and its Kind decides how the time zone
        ''' appears. A UTC value is marked as UTC, a local value carries an offset, and an
        ''' unspecified value carries neither, so the server may read the same clock time
        ''' differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceDetailList(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' bFuture travels as an XML boolean between the date and the dealer code. Six values
            ' go out in this exact order.
            Dim results() As Object = Me.Invoke("ProductPriceDetailList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state, so only one such call should be outstanding unless the
        ''' seven-argument overload is used with distinct state objects.
        ''' </summary>
        Public Overloads Sub ProductPriceDetailListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String)
            Me.ProductPriceDetailListAsync(CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate stored here is the one InvokeAsync calls when the price detail reply
        ''' arrives.
        ''' </summary>
        Public Overloads Sub ProductPriceDetailListAsync(ByVal CountryID As Integer, ByVal SupplierID As Integer, ByVal ProductCategoryID As Integer, ByVal EffectiveDate As Date, ByVal bFuture As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductPriceDetailListOperationCompleted Is Nothing) Then
                Me.ProductPriceDetailListOperationCompleted = AddressOf Me.OnProductPriceDetailListOperationCompleted
            End If
            ' Sends the same six ordered values as the blocking ProductPriceDetailList, plus the
            ' callback and the caller's state.
            Me.InvokeAsync("ProductPriceDetailList", New Object() {CountryID, SupplierID, ProductCategoryID, EffectiveDate, bFuture, strDealerCode}, Me.ProductPriceDetailListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
