' Acts as a SOAP client for a staff-commission web service, reading its endpoint from application
' settings. Each remote operation has a blocking method that sends its arguments through Invoke
' and casts the first result. Each also has a pair of async overloads that start InvokeAsync with
' a cached completion delegate, which later raises a typed Completed event. Url and
' UseDefaultCredentials shadow the base properties, so default credentials turned on automatically
' for a local endpoint are switched off again when the Url moves elsewhere, unless a caller set
' them. Authentication carries user name, password and dealer code as the last argument of every
' call except the test call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCommission
    
    ''' <summary>
    ''' The binding attribute ties every SoapDocumentMethod below to one SOAP binding, and
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsStaffCommissionSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsStaffCommission
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegates are cached, one per operation. Each stays Nothing until the first
        ''' async call of its operation, and later async calls reuse the same delegate instead of
        ''' allocating a new one.
        ''' </summary>
        Private StaffCommissionTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductStaffCommissionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductStaffCommissionSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandsetTariffStaffCommissionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandsetTariffStaffCommissionListSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandsetTariffStaffCommissionSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculateSaleOrderStaffCommissionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Is False only after the constructor itself turned default credentials on for a local
        ''' endpoint. It becomes True when the endpoint was not local or a caller assigned
        ''' UseDefaultCredentials, and while it is True the Url setter never touches credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url setter below, not straight to the base
            ' property.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsCommission_wsStaffCommission
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This runs through the shadowed setter, which sets the flag to True. The next
                ' line must come after it, putting the flag back to False so the change counts as
                ' automatic and the Url setter can later undo it.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides, so this logic runs only when the proxy is used through
        ''' this class's type. Code holding it as the base type sets MyBase.Url directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the explicit flag stays False and a later move
                    ' back to a local endpoint is still treated as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Must come after the check, because the check reads the old endpoint from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, marks the credentials as explicit, so later
        ''' Url changes leave them as set.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Base value first, then the flag, so the getter and the Url setter see a
                ' consistent pair.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from the completion callbacks once an async call finishes, fails or is cancelled.
        ''' A handler reads the result, error and cancellation from the event args.
        ''' </summary>
        Public Event StaffCommissionTestCompleted As StaffCommissionTestCompletedEventHandler
        
        Public Event ProductStaffCommissionListCompleted As ProductStaffCommissionListCompletedEventHandler
        
        Public Event ProductStaffCommissionSaveCompleted As ProductStaffCommissionSaveCompletedEventHandler
        
        Public Event HandsetTariffStaffCommissionListCompleted As HandsetTariffStaffCommissionListCompletedEventHandler
        
        Public Event HandsetTariffStaffCommissionListSearchCompleted As HandsetTariffStaffCommissionListSearchCompletedEventHandler
        
        Public Event HandsetTariffStaffCommissionSaveCompleted As HandsetTariffStaffCommissionSaveCompletedEventHandler
        
        Public Event CalculateSaleOrderStaffCommissionCompleted As CalculateSaleOrderStaffCommissionCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style puts the arguments inside an element named after the
        ''' operation, with each parameter name becoming a child element name. Renaming a parameter
        ''' therefore changes the request the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StaffCommissionTest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StaffCommissionTest(ByVal Message As String) As String
            ' Invoke blocks until the response arrives and turns SOAP faults into exceptions. The
            ' result array holds the return value at index 0.
            Dim results() As Object = Me.Invoke("StaffCommissionTest", New Object() {Message})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. A distinct userState is what CancelAsync uses to pick out a
        ''' pending call.
        ''' </summary>
        Public Overloads Sub StaffCommissionTestAsync(ByVal Message As String)
            Me.StaffCommissionTestAsync(Message, Nothing)
        End Sub
        
        Public Overloads Sub StaffCommissionTestAsync(ByVal Message As String, ByVal userState As Object)
            ' Created lazily on first use, then kept in the field for later calls.
            If (Me.StaffCommissionTestOperationCompleted Is Nothing) Then
                Me.StaffCommissionTestOperationCompleted = AddressOf Me.OnStaffCommissionTestOperationCompleted
            End If
            ' Returns at once. The response is delivered through the cached SendOrPostCallback on
            ' the context captured when the call started.
            Me.InvokeAsync("StaffCommissionTest", New Object() {Message}, Me.StaffCommissionTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnStaffCommissionTestOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing delegate field, so no event args are built when
            ' nobody has subscribed and the outcome is simply dropped.
            If (Not (Me.StaffCommissionTestCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs as the callback state, which
                ' carries results, error, cancellation and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four values unchanged, so a handler must check Error and Cancelled
                ' before relying on Results.
                RaiseEvent StaffCommissionTestCompleted(Me, New StaffCommissionTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductStaffCommissionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductStaffCommissionList(ByVal ProductStaffCommissionID As Integer, ByVal ProductID As Integer, ByVal ProductDepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductFreeTextSearch As String, ByVal ActiveProductsOnly As Boolean, ByVal EffectiveDateAsAt As Date, ByVal ShowHistory As Boolean, ByVal Credential As Authentication) As BusinessObjectOutOfProductStaffCommission
            ' The object array must list arguments in the same order as the method's parameters,
            ' because serialization maps them by position to the declared parameters.
            Dim results() As Object = Me.Invoke("ProductStaffCommissionList", New Object() {ProductStaffCommissionID, ProductID, ProductDepartmentID, ProductCategoryID, ProductFreeTextSearch, ActiveProductsOnly, EffectiveDateAsAt, ShowHistory, Credential})
            ' The typed result object comes back at index 0 of the response array.
            Return CType(results(0),BusinessObjectOutOfProductStaffCommission)
        End Function
        
        Public Overloads Sub ProductStaffCommissionListAsync(ByVal ProductStaffCommissionID As Integer, ByVal ProductID As Integer, ByVal ProductDepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductFreeTextSearch As String, ByVal ActiveProductsOnly As Boolean, ByVal EffectiveDateAsAt As Date, ByVal ShowHistory As Boolean, ByVal Credential As Authentication)
            Me.ProductStaffCommissionListAsync(ProductStaffCommissionID, ProductID, ProductDepartmentID, ProductCategoryID, ProductFreeTextSearch, ActiveProductsOnly, EffectiveDateAsAt, ShowHistory, Credential, Nothing)
        End Sub
        
        Public Overloads Sub ProductStaffCommissionListAsync(ByVal ProductStaffCommissionID As Integer, ByVal ProductID As Integer, ByVal ProductDepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ProductFreeTextSearch As String, ByVal ActiveProductsOnly As Boolean, ByVal EffectiveDateAsAt As Date, ByVal ShowHistory As Boolean, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ProductStaffCommissionListOperationCompleted Is Nothing) Then
                Me.ProductStaffCommissionListOperationCompleted = AddressOf Me.OnProductStaffCommissionListOperationCompleted
            End If
            Me.InvokeAsync("ProductStaffCommissionList", New Object() {ProductStaffCommissionID, ProductID, ProductDepartmentID, ProductCategoryID, ProductFreeTextSearch, ActiveProductsOnly, EffectiveDateAsAt, ShowHistory, Credential}, Me.ProductStaffCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductStaffCommissionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductStaffCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductStaffCommissionListCompleted(Me, New ProductStaffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProductStaffCommissionSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductStaffCommissionSave(ByVal ProductStaffCommissions() As ProductStaffCommission, ByVal Credential As Authentication) As BusinessObjectOutOfProductStaffCommission
            ' The whole array is sent in a single request together with the credential, and the
            ' service replies with one result object.
            Dim results() As Object = Me.Invoke("ProductStaffCommissionSave", New Object() {ProductStaffCommissions, Credential})
            Return CType(results(0),BusinessObjectOutOfProductStaffCommission)
        End Function
        
        Public Overloads Sub ProductStaffCommissionSaveAsync(ByVal ProductStaffCommissions() As ProductStaffCommission, ByVal Credential As Authentication)
            Me.ProductStaffCommissionSaveAsync(ProductStaffCommissions, Credential, Nothing)
        End Sub
        
        Public Overloads Sub ProductStaffCommissionSaveAsync(ByVal ProductStaffCommissions() As ProductStaffCommission, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ProductStaffCommissionSaveOperationCompleted Is Nothing) Then
                Me.ProductStaffCommissionSaveOperationCompleted = AddressOf Me.OnProductStaffCommissionSaveOperationCompleted
            End If
            ' Only the array reference is captured here. Its elements are serialized later, when
            ' the request is actually sent.
            Me.InvokeAsync("ProductStaffCommissionSave", New Object() {ProductStaffCommissions, Credential}, Me.ProductStaffCommissionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductStaffCommissionSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductStaffCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductStaffCommissionSaveCompleted(Me, New ProductStaffCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HandsetTariffStaffCommissionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffStaffCommissionList(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal Credential As Authentication) As BusinessObjectOutOfHandsetTariffStaffCommission
            ' Six positional arguments, with the two flags in the order show-history then
            ' active-only, matching the declared parameters.
            Dim results() As Object = Me.Invoke("HandsetTariffStaffCommissionList", New Object() {HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, Credential})
            Return CType(results(0),BusinessObjectOutOfHandsetTariffStaffCommission)
        End Function
        
        Public Overloads Sub HandsetTariffStaffCommissionListAsync(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal Credential As Authentication)
            Me.HandsetTariffStaffCommissionListAsync(HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, Credential, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffStaffCommissionListAsync(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.HandsetTariffStaffCommissionListOperationCompleted Is Nothing) Then
                Me.HandsetTariffStaffCommissionListOperationCompleted = AddressOf Me.OnHandsetTariffStaffCommissionListOperationCompleted
            End If
            Me.InvokeAsync("HandsetTariffStaffCommissionList", New Object() {HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, Credential}, Me.HandsetTariffStaffCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffStaffCommissionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffStaffCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffStaffCommissionListCompleted(Me, New HandsetTariffStaffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HandsetTariffStaffCommissionListSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffStaffCommissionListSearch(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal Credential As Authentication) As BusinessObjectOutOfHandsetTariffStaffCommission
            ' Has the same shape and result type as the list call, but filters by commission,
            ' handset and tariff identifiers instead of categories.
            Dim results() As Object = Me.Invoke("HandsetTariffStaffCommissionListSearch", New Object() {HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectedDate, bShowHistory, Credential})
            Return CType(results(0),BusinessObjectOutOfHandsetTariffStaffCommission)
        End Function
        
        Public Overloads Sub HandsetTariffStaffCommissionListSearchAsync(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal Credential As Authentication)
            Me.HandsetTariffStaffCommissionListSearchAsync(HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectedDate, bShowHistory, Credential, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffStaffCommissionListSearchAsync(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.HandsetTariffStaffCommissionListSearchOperationCompleted Is Nothing) Then
                Me.HandsetTariffStaffCommissionListSearchOperationCompleted = AddressOf Me.OnHandsetTariffStaffCommissionListSearchOperationCompleted
            End If
            Me.InvokeAsync("HandsetTariffStaffCommissionListSearch", New Object() {HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectedDate, bShowHistory, Credential}, Me.HandsetTariffStaffCommissionListSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffStaffCommissionListSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffStaffCommissionListSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffStaffCommissionListSearchCompleted(Me, New HandsetTariffStaffCommissionListSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HandsetTariffStaffCommissionSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffStaffCommissionSave(ByVal HandsetTariffStaffCommissions() As HandsetTariffStaffCommission, ByVal Credential As Authentication) As BusinessObjectOutOfHandsetTariffStaffCommission
            ' The array and credential are sent together, and the typed result is read from index
            ' 0.
            Dim results() As Object = Me.Invoke("HandsetTariffStaffCommissionSave", New Object() {HandsetTariffStaffCommissions, Credential})
            Return CType(results(0),BusinessObjectOutOfHandsetTariffStaffCommission)
        End Function
        
        Public Overloads Sub HandsetTariffStaffCommissionSaveAsync(ByVal HandsetTariffStaffCommissions() As HandsetTariffStaffCommission, ByVal Credential As Authentication)
            Me.HandsetTariffStaffCommissionSaveAsync(HandsetTariffStaffCommissions, Credential, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffStaffCommissionSaveAsync(ByVal HandsetTariffStaffCommissions() As HandsetTariffStaffCommission, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.HandsetTariffStaffCommissionSaveOperationCompleted Is Nothing) Then
                Me.HandsetTariffStaffCommissionSaveOperationCompleted = AddressOf Me.OnHandsetTariffStaffCommissionSaveOperationCompleted
            End If
            Me.InvokeAsync("HandsetTariffStaffCommissionSave", New Object() {HandsetTariffStaffCommissions, Credential}, Me.HandsetTariffStaffCommissionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffStaffCommissionSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffStaffCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffStaffCommissionSaveCompleted(Me, New HandsetTariffStaffCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two tables are ByRef because the service returns them as out values. After the call,
        ''' the caller's variables refer to the tables from the response, not the ones passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CalculateSaleOrderStaffCommission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateSaleOrderStaffCommission(ByRef dtSaleOrderDetail As System.Data.DataTable, ByRef dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal Credential As Authentication) As Decimal
            ' Both tables are serialized into the request along with the date, the update flag and
            ' the credential.
            Dim results() As Object = Me.Invoke("CalculateSaleOrderStaffCommission", New Object() {dtSaleOrderDetail, dtConnectionComponent, SaleDate, bUpdateDataTable, Credential})
            ' After the return value at index 0, the ByRef parameters follow in declaration order.
            ' So index 1 is the detail table and index 2 is the component table, for example
            ' {total, detailTable, componentTable}.
            dtSaleOrderDetail = CType(results(1),System.Data.DataTable)
            dtConnectionComponent = CType(results(2),System.Data.DataTable)
            ' Converted last, once both tables have been copied back to the caller's variables.
            Return CType(results(0),Decimal)
        End Function
        
        ''' <summary>
        ''' In the async form the tables are ByVal, so the returned tables reach the caller only
        ''' through the Results of the completed event, at the same indexes 1 and 2.
        ''' </summary>
        Public Overloads Sub CalculateSaleOrderStaffCommissionAsync(ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal Credential As Authentication)
            Me.CalculateSaleOrderStaffCommissionAsync(dtSaleOrderDetail, dtConnectionComponent, SaleDate, bUpdateDataTable, Credential, Nothing)
        End Sub
        
        Public Overloads Sub CalculateSaleOrderStaffCommissionAsync(ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.CalculateSaleOrderStaffCommissionOperationCompleted Is Nothing) Then
                Me.CalculateSaleOrderStaffCommissionOperationCompleted = AddressOf Me.OnCalculateSaleOrderStaffCommissionOperationCompleted
            End If
            Me.InvokeAsync("CalculateSaleOrderStaffCommission", New Object() {dtSaleOrderDetail, dtConnectionComponent, SaleDate, bUpdateDataTable, Credential}, Me.CalculateSaleOrderStaffCommissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculateSaleOrderStaffCommissionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculateSaleOrderStaffCommissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculateSaleOrderStaffCommissionCompleted(Me, New CalculateSaleOrderStaffCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call started with this userState. Its completion callback
        ''' still runs, with Cancelled set, so the matching Completed event is raised.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty string return False before any parsing, so the constructor and
            ' the Url setter can call this with an unset Url.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes this constructor throw, and the exception
            ' reaches the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold: a high port on another host, or localhost on a low port,
            ' falls through to False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Serializable as XML in the service's namespace. Each public property becomes a child element
    ''' in declaration order, and every operation except the test call takes it as its last
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' Backing fields are stored exactly as assigned, with no validation or trimming, and are
        ''' sent to the service as given.
        ''' </summary>
        Private userNameField As String
        
        ''' <summary>
        ''' Holds whatever text the caller assigns. Nothing here hashes or encodes it before it is
        ''' serialized with the request.
        ''' </summary>
        Private passwordField As String
        
        Private dealerCodeField As String
        
        ''' <summary>
        ''' A plain get/set pair over the field. A property left as Nothing is typically omitted
        ''' from the serialized request rather than sent as an empty element.
        ''' </summary>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent alongside the user name and password, in the same element order as the properties
        ''' are declared.
        ''' </summary>
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
