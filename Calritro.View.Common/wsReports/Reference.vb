' A SOAP client for a reports web service with three operations, plus the classes that carry its
' requests and replies as XML. Each operation can be called synchronously or asynchronously. A
' synchronous call packs its arguments into an object array in parameter order, sends it through
' Invoke and casts the first returned element to the typed reply. An asynchronous call goes
' through InvokeAsync with a completion delegate that is cached once per operation. On completion
' that delegate wraps the outcome in a typed EventArgs and raises the matching event. Report
' replies hold a list of row objects plus IsError, Status and ErrorCode, and the credential flag
' is shared by the constructor, Url and UseDefaultCredentials.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsReports
    
    ''' <summary>
    ''' The proxy class: the binding attribute names the SOAP binding whose operations the methods
    ''' below map to, and the base protocol class does the HTTP transport and XML serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsReportsSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsReports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for wsReportTestAsync, created on the first asynchronous call and
        ''' reused for every later one.
        ''' </summary>
        Private wsReportTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for StaffCommissionGPBreakDownReportAsync, created lazily and reused
        ''' in the same way.
        ''' </summary>
        Private StaffCommissionGPBreakDownReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GPbyTariffCategoryReportAsync, created lazily and reused in the
        ''' same way.
        ''' </summary>
        Private GPbyTariffCategoryReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on by the constructor's local-address
        ''' rule; any assignment through UseDefaultCredentials, or a non-local starting address,
        ''' sets it true, and after that the Url setter leaves credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Takes the endpoint from application settings. For an address such as localhost on port
        ''' 8080, it turns on default credentials and marks them implicit, so a later move to a
        ''' remote Url can turn them off again. For any other address it only marks credentials as
        ''' explicit, leaving the base default untouched.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigns through the shadowing Url setter below, so that setter's credential check
            ' runs against whatever the base Url held before this line.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsReports_wsReports
            ' The check has to come after the assignment because it tests the address just stored.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Set through the shadowing property and then reset to false on the next line,
                ' because that property always marks the value as explicit.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url to keep credentials consistent with the address. Default
        ''' credentials are turned off only when all three conditions hold: the old address is
        ''' local, the credentials were enabled implicitly, and the new address is not local.
        ''' Example: after the constructor enables them for localhost:8080, setting a remote host
        ''' turns them off, but setting localhost:9000 keeps them on.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays false; going
                    ' through the shadowing setter would mark it true.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that every assignment, even one that repeats the current
        ''' value, counts as explicit and stops the Url setter from changing credentials later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from the private completion handler when a wsReportTestAsync call finishes, on
        ''' the context the base protocol posts the callback to.
        ''' </summary>
        Public Event wsReportTestCompleted As wsReportTestCompletedEventHandler
        
        ''' <summary>
        ''' Raised when a StaffCommissionGPBreakDownReportAsync call finishes; its Result carries
        ''' the staff commission reply.
        ''' </summary>
        Public Event StaffCommissionGPBreakDownReportCompleted As StaffCommissionGPBreakDownReportCompletedEventHandler
        
        ''' <summary>
        ''' Raised when a GPbyTariffCategoryReportAsync call finishes; its Result carries the tariff
        ''' category reply.
        ''' </summary>
        Public Event GPbyTariffCategoryReportCompleted As GPbyTariffCategoryReportCompletedEventHandler
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match the service's
        ''' binding, or the server will not route the message to this operation. Document/literal
        ''' wrapped style puts the parameters inside one element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/wsReportTest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function wsReportTest(ByVal Message As String) As String
            ' Invoke finds this method's attribute by the name given here, so the string must
            ' match the function name. Faults returned by the service come out of Invoke as
            ' exceptions.
            Dim results() As Object = Me.Invoke("wsReportTest", New Object() {Message})
            ' The wrapped response has one return value, so element zero holds it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no user state, so the event's UserState will be Nothing
        ''' and the call cannot be targeted by CancelAsync with a specific token.
        ''' </summary>
        Public Overloads Sub wsReportTestAsync(ByVal Message As String)
            Me.wsReportTestAsync(Message, Nothing)
        End Sub
        
        Public Overloads Sub wsReportTestAsync(ByVal Message As String, ByVal userState As Object)
            ' Creates the delegate only once, so repeated calls do not allocate a new callback
            ' each time.
            If (Me.wsReportTestOperationCompleted Is Nothing) Then
                Me.wsReportTestOperationCompleted = AddressOf Me.OnwsReportTestOperationCompleted
            End If
            ' Returns at once. The userState is handed back in the completion event and is the key
            ' that CancelAsync uses to find this call.
            Me.InvokeAsync("wsReportTest", New Object() {Message}, Me.wsReportTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base protocol's InvokeCompletedEventArgs as a plain object and converts it
        ''' to the typed EventArgs that subscribers expect.
        ''' </summary>
        Private Sub OnwsReportTestOperationCompleted(ByVal arg As Object)
            ' The hidden event backing field is Nothing when no handler is attached; in that case
            ' the outcome, including any error, is dropped without being raised.
            If (Not (Me.wsReportTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged; the typed
                ' Result property reads Results(0) only when the caller asks for it.
                RaiseEvent wsReportTestCompleted(Me, New wsReportTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and namespaces must match the service's binding for this report operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StaffCommissionGPBreakDownReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StaffCommissionGPBreakDownReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ViewMode As Integer, ByVal EmployeeID As Integer, ByVal LogedInEmployeeID As Integer, ByVal ProductID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfStaffCommissionSummeryReport
            ' The array order becomes the element order of the request, so it must follow the
            ' parameter order. Credential is serialized as an Authentication element.
            Dim results() As Object = Me.Invoke("StaffCommissionGPBreakDownReport", New Object() {FromDate, ToDate, ViewMode, EmployeeID, LogedInEmployeeID, ProductID, Credential})
            ' A null reply element comes back as Nothing, so callers should check the result
            ' before reading IsError or BusinessObjectList.
            Return CType(results(0),BusinessObjectOutOfStaffCommissionSummeryReport)
        End Function
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as the token.
        ''' </summary>
        Public Overloads Sub StaffCommissionGPBreakDownReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ViewMode As Integer, ByVal EmployeeID As Integer, ByVal LogedInEmployeeID As Integer, ByVal ProductID As Integer, ByVal Credential As Authentication)
            Me.StaffCommissionGPBreakDownReportAsync(FromDate, ToDate, ViewMode, EmployeeID, LogedInEmployeeID, ProductID, Credential, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the synchronous call, plus userState for matching the completion
        ''' event or cancelling the call.
        ''' </summary>
        Public Overloads Sub StaffCommissionGPBreakDownReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ViewMode As Integer, ByVal EmployeeID As Integer, ByVal LogedInEmployeeID As Integer, ByVal ProductID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            ' The delegate is cached on first use, like the other operations' delegates.
            If (Me.StaffCommissionGPBreakDownReportOperationCompleted Is Nothing) Then
                Me.StaffCommissionGPBreakDownReportOperationCompleted = AddressOf Me.OnStaffCommissionGPBreakDownReportOperationCompleted
            End If
            ' Queues the request and returns; the outcome arrives through the handler below.
            Me.InvokeAsync("StaffCommissionGPBreakDownReport", New Object() {FromDate, ToDate, ViewMode, EmployeeID, LogedInEmployeeID, ProductID, Credential}, Me.StaffCommissionGPBreakDownReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completed call to the StaffCommissionGPBreakDownReportCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OnStaffCommissionGPBreakDownReportOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so an unobserved failure is lost.
            If (Not (Me.StaffCommissionGPBreakDownReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StaffCommissionGPBreakDownReportCompleted(Me, New StaffCommissionGPBreakDownReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and namespaces must match the service's binding for the tariff category
        ''' report.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GPbyTariffCategoryReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPbyTariffCategoryReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal NetworkID As Integer, ByVal SiteID As Integer, ByVal GroupBy As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfGPbyTariffCategoryReport
            ' The element order follows the parameter order, with Credential serialized last as an
            ' Authentication element.
            Dim results() As Object = Me.Invoke("GPbyTariffCategoryReport", New Object() {FromDate, ToDate, ChannelID, NetworkID, SiteID, GroupBy, Credential})
            Return CType(results(0),BusinessObjectOutOfGPbyTariffCategoryReport)
        End Function
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub GPbyTariffCategoryReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal NetworkID As Integer, ByVal SiteID As Integer, ByVal GroupBy As Integer, ByVal Credential As Authentication)
            Me.GPbyTariffCategoryReportAsync(FromDate, ToDate, ChannelID, NetworkID, SiteID, GroupBy, Credential, Nothing)
        End Sub
        
        ''' <summary>
        ''' Adds userState, which comes back in the completion event and is the key used by
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub GPbyTariffCategoryReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal NetworkID As Integer, ByVal SiteID As Integer, ByVal GroupBy As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.GPbyTariffCategoryReportOperationCompleted Is Nothing) Then
                Me.GPbyTariffCategoryReportOperationCompleted = AddressOf Me.OnGPbyTariffCategoryReportOperationCompleted
            End If
            ' Uses the cached completion delegate created just above.
            Me.InvokeAsync("GPbyTariffCategoryReport", New Object() {FromDate, ToDate, ChannelID, NetworkID, SiteID, GroupBy, Credential}, Me.GPbyTariffCategoryReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completed call to the GPbyTariffCategoryReportCompleted subscribers.
        ''' </summary>
        Private Sub OnGPbyTariffCategoryReportOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GPbyTariffCategoryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPbyTariffCategoryReportCompleted(Me, New GPbyTariffCategoryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call started with this same userState object. A call
        ''' that is cancelled completes with Cancelled set, and reading its Result then throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address counts as non-local and never reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, and that exception
            ' reaches the constructor or the Url setter that called this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A default port is reported by Uri, so an http address with no port counts as 80 and
            ' is therefore not local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Credential block sent with both report operations; its three strings are serialized as child
    ''' elements in the order of the properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' The fields hold the values as assigned, with no checks or trimming; a Nothing value is
        ''' simply left out of the request.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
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
        
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of the tariff category report, filled in by XML deserialization of the reply's row
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GPbyTariffCategoryReport
        
        ''' <summary>
        ''' Numeric fields are nullable, so a row the service sends with a nil element keeps Nothing
        ''' rather than zero.
        ''' </summary>
        Private groupIDField As System.Nullable(Of Integer)
        
        Private groupNameField As String
        
        Private productCategoryIDField As System.Nullable(Of Integer)
        
        Private productCategoryNameField As String
        
        Private withEquipmentField As System.Nullable(Of Integer)
        
        Private gPField As System.Nullable(Of Decimal)
        
        Private countField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' IsNullable makes the serializer read and write a nil element for Nothing instead of
        ''' leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GroupID() As System.Nullable(Of Integer)
            Get
                Return Me.groupIDField
            End Get
            Set
                Me.groupIDField = value
            End Set
        End Property
        
        Public Property GroupName() As String
            Get
                Return Me.groupNameField
            End Get
            Set
                Me.groupNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProductCategoryID() As System.Nullable(Of Integer)
            Get
                Return Me.productCategoryIDField
            End Get
            Set
                Me.productCategoryIDField = value
            End Set
        End Property
        
        Public Property ProductCategoryName() As String
            Get
                Return Me.productCategoryNameField
            End Get
            Set
                Me.productCategoryNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase property name is the element name, so renaming it would stop this value
        ''' from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property withEquipment() As System.Nullable(Of Integer)
            Get
                Return Me.withEquipmentField
            End Get
            Set
                Me.withEquipmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable decimal, so a nil value in the reply stays Nothing rather than zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GP() As System.Nullable(Of Decimal)
            Get
                Return Me.gPField
            End Get
            Set
                Me.gPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Count() As System.Nullable(Of Integer)
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply envelope for the tariff category report: status fields plus the array of rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfGPbyTariffCategoryReport
        
        ''' <summary>
        ''' Read IsError and ErrorCode before using the rows; the shown code sets no link between
        ''' these fields and the list.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        ''' <summary>
        ''' Nothing when the reply has no list element; it is an empty array when the element is
        ''' present but has no rows.
        ''' </summary>
        Private businessObjectListField() As GPbyTariffCategoryReport
        
        Private errorCodeField As Integer
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As GPbyTariffCategoryReport()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty class that, inside this namespace, takes the place of System.TimeSpan for the name
    ''' TimeSpan. A LastUpdated element can be read into it, but none of its content is kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TimeSpan
    End Class
    
    ''' <summary>
    ''' One row of the staff commission report, filled in by XML deserialization. The nullable
    ''' fields keep Nothing for values the service sends as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class StaffCommissionSummeryReport
        
        ''' <summary>
        ''' Each count field is paired with a commission field for the same event type, that is
        ''' connected, disconnected or exchanged.
        ''' </summary>
        Private connectedCountField As System.Nullable(Of Integer)
        
        Private connectedCommissionField As System.Nullable(Of Decimal)
        
        Private disconnectedCountField As System.Nullable(Of Integer)
        
        Private disconnectedCommissionField As System.Nullable(Of Decimal)
        
        Private exchangedCountField As System.Nullable(Of Integer)
        
        Private exchangedCommissionField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Total, GrossProfit and GrossProfitPercentage are received as sent; nothing here computes
        ''' them from the other fields.
        ''' </summary>
        Private totalField As System.Nullable(Of Decimal)
        
        Private grossProfitField As System.Nullable(Of Decimal)
        
        Private grossProfitPercentageField As System.Nullable(Of Decimal)
        
        Private employeeIDField As System.Nullable(Of Integer)
        
        Private employeeNameField As String
        
        Private staffCommissionField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' The connected and disconnected dates are nullable, so a row can carry one without the
        ''' other.
        ''' </summary>
        Private disconnectedDateField As System.Nullable(Of Date)
        
        Private connectedDateField As System.Nullable(Of Date)
        
        Private phoneInvoiceNumberField As String
        
        Private productNameField As String
        
        Private createdEmployeeIDField As System.Nullable(Of Integer)
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private updatedEmployeeIDField As System.Nullable(Of Integer)
        
        Private updatedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Typed as the empty TimeSpan class of this namespace, so it records only whether the
        ''' element was present.
        ''' </summary>
        Private lastUpdatedField As TimeSpan
        
        ''' <summary>
        ''' IsNullable on each nullable property maps Nothing to a nil element in both directions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ConnectedCount() As System.Nullable(Of Integer)
            Get
                Return Me.connectedCountField
            End Get
            Set
                Me.connectedCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ConnectedCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.connectedCommissionField
            End Get
            Set
                Me.connectedCommissionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DisconnectedCount() As System.Nullable(Of Integer)
            Get
                Return Me.disconnectedCountField
            End Get
            Set
                Me.disconnectedCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DisconnectedCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.disconnectedCommissionField
            End Get
            Set
                Me.disconnectedCommissionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExchangedCount() As System.Nullable(Of Integer)
            Get
                Return Me.exchangedCountField
            End Get
            Set
                Me.exchangedCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExchangedCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.exchangedCommissionField
            End Get
            Set
                Me.exchangedCommissionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Total() As System.Nullable(Of Decimal)
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GrossProfit() As System.Nullable(Of Decimal)
            Get
                Return Me.grossProfitField
            End Get
            Set
                Me.grossProfitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GrossProfitPercentage() As System.Nullable(Of Decimal)
            Get
                Return Me.grossProfitPercentageField
            End Get
            Set
                Me.grossProfitPercentageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property EmployeeName() As String
            Get
                Return Me.employeeNameField
            End Get
            Set
                Me.employeeNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property StaffCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.staffCommissionField
            End Get
            Set
                Me.staffCommissionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DisconnectedDate() As System.Nullable(Of Date)
            Get
                Return Me.disconnectedDateField
            End Get
            Set
                Me.disconnectedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ConnectedDate() As System.Nullable(Of Date)
            Get
                Return Me.connectedDateField
            End Get
            Set
                Me.connectedDateField = value
            End Set
        End Property
        
        Public Property PhoneInvoiceNumber() As String
            Get
                Return Me.phoneInvoiceNumberField
            End Get
            Set
                Me.phoneInvoiceNumberField = value
            End Set
        End Property
        
        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.createdEmployeeIDField
            End Get
            Set
                Me.createdEmployeeIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.updatedEmployeeIDField
            End Get
            Set
                Me.updatedEmployeeIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedDate() As System.Nullable(Of Date)
            Get
                Return Me.updatedDateField
            End Get
            Set
                Me.updatedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is of a reference type, so IsNullable controls whether Nothing is written
        ''' as a nil element or the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastUpdated() As TimeSpan
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply envelope for the staff commission report: status fields plus the array of commission
    ''' rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfStaffCommissionSummeryReport
        
        ''' <summary>
        ''' The status fields come from the service as sent; check IsError and ErrorCode before
        ''' trusting the row list.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        ''' <summary>
        ''' Nothing when the reply has no list element.
        ''' </summary>
        Private businessObjectListField() As StaffCommissionSummeryReport
        
        Private errorCodeField As Integer
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As StaffCommissionSummeryReport()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for wsReportTestAsync; it keeps the raw results and casts them to a string
    ''' only when Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsReportTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the object array from the base protocol; element zero is the returned string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, in practice the proxy's completion handler,
        ''' creates these objects.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read Error and Cancelled first: RaiseExceptionIfNecessary throws
        ''' InvalidOperationException for a cancelled call and TargetInvocationException wrapping
        ''' Error for a failed one.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for StaffCommissionGPBreakDownReportAsync; the typed reply is cast from the
    ''' raw results when it is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StaffCommissionGPBreakDownReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws the same way as the other Result properties when the call failed or was
        ''' cancelled; otherwise it returns the reply, which may be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfStaffCommissionSummeryReport
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfStaffCommissionSummeryReport)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for GPbyTariffCategoryReportAsync, with the same lazy cast of element zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GPbyTariffCategoryReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws for a cancelled or failed call; check Error and Cancelled before reading it.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfGPbyTariffCategoryReport
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfGPbyTariffCategoryReport)
            End Get
        End Property
    End Class
End Namespace
