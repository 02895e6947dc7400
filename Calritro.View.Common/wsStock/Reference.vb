' A SOAP client for the stock service offers a blocking and an event-based asynchronous form of
' each operation: a service test, a product category list and a product department list. A
' blocking call packs its arguments in order into an object array, sends it through Invoke and
' casts slot 0 of the reply. An asynchronous call sends the same array through InvokeAsync with a
' completion callback that is created once, and that callback raises a typed Completed event only
' when a handler is attached. The constructor and the shadowed Url and UseDefaultCredentials
' properties share a flag, so the default-credentials setting follows the URL until a caller sets
' it directly. The data types below mirror the service's XML.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsStock
    
    ''' <summary>
    ''' The binding name and namespace given here have to match the service description, because the
    ''' SOAP messages are built from them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsStockSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsStock
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each callback field starts as Nothing and is set the first time its asynchronous method
        ''' runs. The same delegate is then reused for every later call.
        ''' </summary>
        Private StockServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductDepartmentListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has chosen UseDefaultCredentials. While it is False, moving Url from
        ''' a local address to a remote one turns default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Runs through the shadowed Url setter. The base URL still has no value at this point,
            ' so IsLocalFileSystemWebService gives False and the setter just stores the settings
            ' value.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsStock_wsStock
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed property, which sets the flag to True. The next line
                ' sets it back to False, and swapping the two lines would leave the flag True,
                ' which would stop later remote URLs from turning credentials off.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote URL the default credentials are left as the base sets them, and the
                ' flag is fixed at True, so later Url changes never touch credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written to MyBase so that this automatic change doesn't set the explicit
                    ' flag, as a call to the shadowed property would.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment through this property counts as explicit, even one that sets the
                ' value the base already has.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event StockServiceTestCompleted As StockServiceTestCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCategoryListCompleted As ProductCategoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductDepartmentListCompleted As ProductDepartmentListCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StockServiceTest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockServiceTest(ByVal Message As String) As String
            ' Blocking call: the array order must match the operation's parameter order. Invoke
            ' raises a failed call as an exception, and slot 0 holds the return value.
            Dim results() As Object = Me.Invoke("StockServiceTest", New Object() {Message})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockServiceTestAsync(ByVal Message As String)
            Me.StockServiceTestAsync(Message, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockServiceTestAsync(ByVal Message As String, ByVal userState As Object)
            ' The delegate is created only if none exists yet, so repeated calls don't allocate a
            ' new one each time.
            If (Me.StockServiceTestOperationCompleted Is Nothing) Then
                Me.StockServiceTestOperationCompleted = AddressOf Me.OnStockServiceTestOperationCompleted
            End If
            ' userState comes back in the completion arguments and is the key that CancelAsync
            ' uses; the overload without it passes Nothing.
            Me.InvokeAsync("StockServiceTest", New Object() {Message}, Me.StockServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockServiceTestOperationCompleted(ByVal arg As Object)
            ' StockServiceTestCompletedEvent is the hidden backing field of the event. With no
            ' handler attached, the finished result is dropped and no argument object is built.
            If (Not (Me.StockServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results, error, cancel flag and state in the typed argument class,
                ' whose Result then casts the reply.
                RaiseEvent StockServiceTestCompleted(Me, New StockServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryList(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfProductCategory
            ' Four arguments in this fixed order, Credential last. Reordering this array without
            ' matching the service would send values under the wrong elements.
            Dim results() As Object = Me.Invoke("ProductCategoryList", New Object() {ProductCategoryID, ProductTypeID, NetworkID, Credential})
            Return CType(results(0),BusinessObjectOutOfProductCategory)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryListAsync(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal Credential As Authentication)
            Me.ProductCategoryListAsync(ProductCategoryID, ProductTypeID, NetworkID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryListAsync(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ProductCategoryListOperationCompleted Is Nothing) Then
                Me.ProductCategoryListOperationCompleted = AddressOf Me.OnProductCategoryListOperationCompleted
            End If
            ' Sends the same argument array as the blocking ProductCategoryList, so both forms
            ' stay in step when a parameter changes.
            Me.InvokeAsync("ProductCategoryList", New Object() {ProductCategoryID, ProductTypeID, NetworkID, Credential}, Me.ProductCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; a handler that reads Result will see a
                ' failure or cancellation as an exception there.
                RaiseEvent ProductCategoryListCompleted(Me, New ProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductDepartmentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductDepartmentList(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfProductDepartment
            ' Three arguments; unlike the category list it has no NetworkID.
            Dim results() As Object = Me.Invoke("ProductDepartmentList", New Object() {DepartmentID, ProductTypeID, Credential})
            Return CType(results(0),BusinessObjectOutOfProductDepartment)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductDepartmentListAsync(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal Credential As Authentication)
            Me.ProductDepartmentListAsync(DepartmentID, ProductTypeID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductDepartmentListAsync(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ProductDepartmentListOperationCompleted Is Nothing) Then
                Me.ProductDepartmentListOperationCompleted = AddressOf Me.OnProductDepartmentListOperationCompleted
            End If
            ' Completion runs through OnProductDepartmentListOperationCompleted, which builds
            ' ProductDepartmentListCompletedEventArgs from the same argument set.
            Me.InvokeAsync("ProductDepartmentList", New Object() {DepartmentID, ProductTypeID, Credential}, Me.ProductDepartmentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductDepartmentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductDepartmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductDepartmentListCompleted(Me, New ProductDepartmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Just forwards to the base; the userState must be the same object passed to the
            ' asynchronous call that is being cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False at once, so the Uri constructor is never given a null
            ' reference.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw, and the exception
            ' propagates out of the class constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' Only three members, unlike the sale service's Authentication. Any of them left as
        ''' Nothing is omitted from the request.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProductDepartment
        
        ''' <summary>
        ''' With IsNullable set on the property, a Nullable with no value is written as an element
        ''' marked xsi:nil rather than being left out, and reading one back gives no value.
        ''' </summary>
        Private departmentIDField As System.Nullable(Of Integer)
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private accountCodeField As String
        
        Private createdEmployeeIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Created and updated dates are Nullable, so an absent date stays distinct from the Date
        ''' default.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private updatedEmployeeIDField As System.Nullable(Of Integer)
        
        Private updatedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Inside this namespace, TimeSpan resolves to the empty wsStock.TimeSpan class declared
        ''' below, not System.TimeSpan, so this value carries no members of its own and serializes
        ''' as an empty element or, when Nothing, as nil.
        ''' </summary>
        Private lastUpdatedField As TimeSpan
        
        ''' <summary>
        ''' ObjectState is a value type or class from elsewhere in this namespace. This property
        ''' only stores it and carries it through serialization.
        ''' </summary>
        Private objectModeField As ObjectState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DepartmentID() As System.Nullable(Of Integer)
            Get
                Return Me.departmentIDField
            End Get
            Set
                Me.departmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.createdEmployeeIDField
            End Get
            Set
                Me.createdEmployeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.updatedEmployeeIDField
            End Get
            Set
                Me.updatedEmployeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedDate() As System.Nullable(Of Date)
            Get
                Return Me.updatedDateField
            End Get
            Set
                Me.updatedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastUpdated() As TimeSpan
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ObjectMode() As ObjectState
            Get
                Return Me.objectModeField
            End Get
            Set
                Me.objectModeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TimeSpan
    End Class
End Namespace
