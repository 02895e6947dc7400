' Defines client-side SOAP proxy operations for stock takes, stock detail, transaction and
' transfer-status lookups, and stock transfer searches, each offered in a blocking form and a
' callback-based form. The blocking function packs its arguments into an object array in declared
' parameter order. It passes that array with the operation name to the inherited Invoke and casts
' the first element of the returned array to the declared result type. Each Async overload without
' userState forwards with Nothing, while the overload that takes userState caches a completion
' delegate in a per-operation field and starts InvokeAsync. When a call ends, the matching private
' handler wraps the framework's InvokeCompletedEventArgs in the operation's own event args and
' raises that operation's Completed event, but only when a handler is attached.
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
        ''' Blocks the calling thread until the service replies. With the Literal/Wrapped style, the
        ''' request is one element named after the operation, in the attribute's request namespace,
        ''' and its children carry the parameter names exactly as declared here. Renaming a
        ''' parameter therefore changes what goes over the wire, and the SOAP action and both
        ''' namespaces must match the service contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function StockTakeStatusList(ByVal iStockTakeStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this method's SOAP metadata by the string name, so the string must
            ' equal the method name. It maps the array to the parameters by position:
            ' StockTakeStatusList(2, "X") sends iStockTakeStatusID = 2 and strDealerCode = "X". A
            ' SOAP fault or transport failure is thrown from this line.
            Dim results() As Object = Me.Invoke("StockTakeStatusList", New Object() {iStockTakeStatusID, strDealerCode})
            ' Element 0 of the result array holds the operation's return value. If that element is
            ' Nothing, the caller receives Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call with no userState, so the completion event reports Nothing as UserState
        ''' and overlapping calls cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub StockTakeStatusListAsync(ByVal iStockTakeStatusID As Integer, ByVal strDealerCode As String)
            Me.StockTakeStatusListAsync(iStockTakeStatusID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives only through the StockTakeStatusListCompleted
        ''' event. userState is handed back unchanged in the event args, so a handler can match a
        ''' completion to the call that started it.
        ''' </summary>
        Public Overloads Sub StockTakeStatusListAsync(ByVal iStockTakeStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and then kept in the shared
            ' field, so every later call of this operation passes the same instance.
            If (Me.StockTakeStatusListOperationCompleted Is Nothing) Then
                Me.StockTakeStatusListOperationCompleted = AddressOf Me.OnStockTakeStatusListOperationCompleted
            End If
            ' Sends the same positional array as the blocking version, so both arrays must follow
            ' the parameter list order. The delegate runs when a reply, an error or a cancellation
            ' ends the call.
            Me.InvokeAsync("StockTakeStatusList", New Object() {iStockTakeStatusID, strDealerCode}, Me.StockTakeStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the framework's InvokeCompletedEventArgs for this call. The test reads the
        ''' event's backing field, so with no subscribers the outcome, including any error, is
        ''' discarded silently.
        ''' </summary>
        Private Sub OnStockTakeStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTakeStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Because
                ' the call was started with InvokeAsync, subscribers run in the synchronization
                ' context that was current when the call began.
                RaiseEvent StockTakeStatusListCompleted(Me, New StockTakeStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a stock-take ID, a discrepancy-type ID and the dealer code. The parameter name
        ''' iDiscepancyTypeID becomes the element name in the request, so its spelling has to stay
        ''' exactly as it is to match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BlindStockTakeExportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function BlindStockTakeExportList(ByVal iStockTakeID As Integer, ByVal iDiscepancyTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both leading arguments are Integers, so swapping them in this array would still
            ' compile, but the service would receive each value under the other parameter's name.
            Dim results() As Object = Me.Invoke("BlindStockTakeExportList", New Object() {iStockTakeID, iDiscepancyTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub BlindStockTakeExportListAsync(ByVal iStockTakeID As Integer, ByVal iDiscepancyTypeID As Integer, ByVal strDealerCode As String)
            Me.BlindStockTakeExportListAsync(iStockTakeID, iDiscepancyTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered only through BlindStockTakeExportListCompleted; nothing is
        ''' returned from this Sub.
        ''' </summary>
        Public Overloads Sub BlindStockTakeExportListAsync(ByVal iStockTakeID As Integer, ByVal iDiscepancyTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback once and reuses it for every later export request.
            If (Me.BlindStockTakeExportListOperationCompleted Is Nothing) Then
                Me.BlindStockTakeExportListOperationCompleted = AddressOf Me.OnBlindStockTakeExportListOperationCompleted
            End If
            ' The argument order here must stay identical to the blocking call's array.
            Me.InvokeAsync("BlindStockTakeExportList", New Object() {iStockTakeID, iDiscepancyTypeID, strDealerCode}, Me.BlindStockTakeExportListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results of this operation are dropped when no handler is attached to
        ''' BlindStockTakeExportListCompleted.
        ''' </summary>
        Private Sub OnBlindStockTakeExportListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BlindStockTakeExportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BlindStockTakeExportListCompleted(Me, New BlindStockTakeExportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single Integer rather than a DataSet, unlike most of the list operations
        ''' around it, even though its name suggests a list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingStockTakeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function PendingStockTakeList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As Integer
            ' The site ID goes first and the dealer code second, matching the declared parameters.
            Dim results() As Object = Me.Invoke("PendingStockTakeList", New Object() {iSiteID, strDealerCode})
            ' Under Option Strict Off this cast is a runtime conversion: a Nothing element yields
            ' 0 and a non-numeric value throws InvalidCastException. A result of 0 therefore
            ' cannot be told apart from an absent value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PendingStockTakeListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.PendingStockTakeListAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub PendingStockTakeListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback that raises PendingStockTakeListCompleted, so later calls reuse
            ' it.
            If (Me.PendingStockTakeListOperationCompleted Is Nothing) Then
                Me.PendingStockTakeListOperationCompleted = AddressOf Me.OnPendingStockTakeListOperationCompleted
            End If
            Me.InvokeAsync("PendingStockTakeList", New Object() {iSiteID, strDealerCode}, Me.PendingStockTakeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPendingStockTakeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingStockTakeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays boxed inside Results; the event args carry it in that
                ' form, unchanged.
                RaiseEvent PendingStockTakeListCompleted(Me, New PendingStockTakeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet of changes along with an employee ID and the dealer code, and receives a
        ''' DataSet back. The argument travels as serialized XML, so any changes made by the service
        ''' reach the caller only through the returned DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeFileImportDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function StockTakeFileImportDetailSave(ByVal dsChanges As System.Data.DataSet, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DataSet, schema included, is written into the request body, so the request
            ' grows with every table and row it holds.
            Dim results() As Object = Me.Invoke("StockTakeFileImportDetailSave", New Object() {dsChanges, iEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockTakeFileImportDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            Me.StockTakeFileImportDetailSaveAsync(dsChanges, iEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller's dsChanges is not updated when this completes; the saved result comes only
        ''' from the completed event's results.
        ''' </summary>
        Public Overloads Sub StockTakeFileImportDetailSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reuses one cached delegate across all asynchronous saves.
            If (Me.StockTakeFileImportDetailSaveOperationCompleted Is Nothing) Then
                Me.StockTakeFileImportDetailSaveOperationCompleted = AddressOf Me.OnStockTakeFileImportDetailSaveOperationCompleted
            End If
            Me.InvokeAsync("StockTakeFileImportDetailSave", New Object() {dsChanges, iEmployeeID, strDealerCode}, Me.StockTakeFileImportDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTakeFileImportDetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTakeFileImportDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a handler must check them before
                ' treating the save as done.
                RaiseEvent StockTakeFileImportDetailSaveCompleted(Me, New StockTakeFileImportDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters stock detail by site, location, product, item status and container, plus the
        ''' dealer code. All five IDs are plain Integers, so the compiler cannot catch a value
        ''' passed in the wrong position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDetailForProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function StockDetailForProduct(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal ContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values travel in declared order. For example, StockDetailForProduct(1, 4, 250,
            ' 0, 0, "X") sends ProductID = 250 as the third element and ContainerID = 0 as the
            ' fifth.
            Dim results() As Object = Me.Invoke("StockDetailForProduct", New Object() {SiteID, LocationID, ProductID, ItemStatus, ContainerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockDetailForProductAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal ContainerID As Integer, ByVal strDealerCode As String)
            Me.StockDetailForProductAsync(SiteID, LocationID, ProductID, ItemStatus, ContainerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The seven-argument form is the only one that reaches InvokeAsync; the six-argument
        ''' overload adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub StockDetailForProductAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal ContainerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockDetailForProductOperationCompleted Is Nothing) Then
                Me.StockDetailForProductOperationCompleted = AddressOf Me.OnStockDetailForProductOperationCompleted
            End If
            Me.InvokeAsync("StockDetailForProduct", New Object() {SiteID, LocationID, ProductID, ItemStatus, ContainerID, strDealerCode}, Me.StockDetailForProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockDetailForProductOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the returned stock detail is not kept anywhere.
            If (Not (Me.StockDetailForProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockDetailForProductCompleted(Me, New StockDetailForProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute on the return type marks the response element as base64Binary.
        ''' The serializer therefore decodes the element's text into the raw bytes returned here,
        ''' and this method does not interpret those bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListStockTakingReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListStockTakingReport(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal WithReturnPool As Boolean, ByVal IncludeProducts As Integer, ByVal ExcludeZero As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight values are boxed in declared order. WithReturnPool and ExcludeZero go as
            ' booleans, while IncludeProducts is an Integer and is sent as a number, not as a
            ' flag.
            Dim results() As Object = Me.Invoke("ListStockTakingReport", New Object() {SiteID, LocationID, DepartmentID, ProductCategoryID, WithReturnPool, IncludeProducts, ExcludeZero, strDealerCode})
            ' Yields the decoded bytes, or Nothing when element 0 is Nothing, so callers must
            ' handle Nothing before writing the bytes out.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ListStockTakingReportAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal WithReturnPool As Boolean, ByVal IncludeProducts As Integer, ByVal ExcludeZero As Boolean, ByVal strDealerCode As String)
            Me.ListStockTakingReportAsync(SiteID, LocationID, DepartmentID, ProductCategoryID, WithReturnPool, IncludeProducts, ExcludeZero, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the report request without blocking; the bytes arrive through
        ''' ListStockTakingReportCompleted.
        ''' </summary>
        Public Overloads Sub ListStockTakingReportAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal WithReturnPool As Boolean, ByVal IncludeProducts As Integer, ByVal ExcludeZero As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListStockTakingReportOperationCompleted Is Nothing) Then
                Me.ListStockTakingReportOperationCompleted = AddressOf Me.OnListStockTakingReportOperationCompleted
            End If
            Me.InvokeAsync("ListStockTakingReport", New Object() {SiteID, LocationID, DepartmentID, ProductCategoryID, WithReturnPool, IncludeProducts, ExcludeZero, strDealerCode}, Me.ListStockTakingReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnListStockTakingReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListStockTakingReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListStockTakingReportCompleted(Me, New ListStockTakingReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches stock-take data for one StockTakeID and a dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListStockTakes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListStockTakes(ByVal StockTakeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Integer ID is boxed first and the dealer code second, matching the declared
            ' parameter order.
            Dim results() As Object = Me.Invoke("ListStockTakes", New Object() {StockTakeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListStockTakesAsync(ByVal StockTakeID As Integer, ByVal strDealerCode As String)
            Me.ListStockTakesAsync(StockTakeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use, then starts the request with the caller's userState.
        ''' </summary>
        Public Overloads Sub ListStockTakesAsync(ByVal StockTakeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListStockTakesOperationCompleted Is Nothing) Then
                Me.ListStockTakesOperationCompleted = AddressOf Me.OnListStockTakesOperationCompleted
            End If
            Me.InvokeAsync("ListStockTakes", New Object() {StockTakeID, strDealerCode}, Me.ListStockTakesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListStockTakesCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnListStockTakesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListStockTakesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListStockTakesCompleted(Me, New ListStockTakesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a site and a location in addition to the dealer code and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestStockTakeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LatestStockTakeList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SiteID must come before LocationID; both are Integers, so a swap would go unnoticed
            ' until the service answers.
            Dim results() As Object = Me.Invoke("LatestStockTakeList", New Object() {SiteID, LocationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LatestStockTakeListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal strDealerCode As String)
            Me.LatestStockTakeListAsync(SiteID, LocationID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same argument order as the blocking call and the same cached delegate pattern
        ''' as the other operations.
        ''' </summary>
        Public Overloads Sub LatestStockTakeListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LatestStockTakeListOperationCompleted Is Nothing) Then
                Me.LatestStockTakeListOperationCompleted = AddressOf Me.OnLatestStockTakeListOperationCompleted
            End If
            Me.InvokeAsync("LatestStockTakeList", New Object() {SiteID, LocationID, strDealerCode}, Me.LatestStockTakeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLatestStockTakeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LatestStockTakeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState to LatestStockTakeListCompleted
                ' unchanged.
                RaiseEvent LatestStockTakeListCompleted(Me, New LatestStockTakeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a DataSet of stock-take changes and receives a DataSet back. Because the argument
        ''' is serialized, the caller's DataSet stays as it was, and any server-side values come
        ''' back only in the result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveStockTake", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SaveStockTake(ByVal DsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter is named DsChanges, with a capital D, and that name is used as the
            ' element name in the request.
            Dim results() As Object = Me.Invoke("SaveStockTake", New Object() {DsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveStockTakeAsync(ByVal DsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveStockTakeAsync(DsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The returned DataSet reaches the caller only through SaveStockTakeCompleted, carried
        ''' inside the event's results.
        ''' </summary>
        Public Overloads Sub SaveStockTakeAsync(ByVal DsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveStockTakeOperationCompleted Is Nothing) Then
                Me.SaveStockTakeOperationCompleted = AddressOf Me.OnSaveStockTakeOperationCompleted
            End If
            Me.InvokeAsync("SaveStockTake", New Object() {DsChanges, strDealerCode}, Me.SaveStockTakeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' An outcome here, success or failure, is lost if nothing subscribes to
        ''' SaveStockTakeCompleted.
        ''' </summary>
        Private Sub OnSaveStockTakeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveStockTakeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveStockTakeCompleted(Me, New SaveStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the dealer code, so the argument array has a single element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferStatusTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function StockTransferStatusTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The array {strDealerCode} maps to the one declared parameter.
            Dim results() As Object = Me.Invoke("StockTransferStatusTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockTransferStatusTypeListAsync(ByVal strDealerCode As String)
            Me.StockTransferStatusTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses one cached delegate for all lookups of transfer status types.
        ''' </summary>
        Public Overloads Sub StockTransferStatusTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTransferStatusTypeListOperationCompleted Is Nothing) Then
                Me.StockTransferStatusTypeListOperationCompleted = AddressOf Me.OnStockTransferStatusTypeListOperationCompleted
            End If
            Me.InvokeAsync("StockTransferStatusTypeList", New Object() {strDealerCode}, Me.StockTransferStatusTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTransferStatusTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTransferStatusTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises StockTransferStatusTypeListCompleted with the framework's values passed
                ' through.
                RaiseEvent StockTransferStatusTypeListCompleted(Me, New StockTransferStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-argument lookup keyed by dealer code that returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TransactionTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TransactionTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The array must hold exactly one element, the dealer code.
            Dim results() As Object = Me.Invoke("TransactionTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TransactionTypeListAsync(ByVal strDealerCode As String)
            Me.TransactionTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate, then starts the lookup.
        ''' </summary>
        Public Overloads Sub TransactionTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TransactionTypeListOperationCompleted Is Nothing) Then
                Me.TransactionTypeListOperationCompleted = AddressOf Me.OnTransactionTypeListOperationCompleted
            End If
            Me.InvokeAsync("TransactionTypeList", New Object() {strDealerCode}, Me.TransactionTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTransactionTypeListOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.TransactionTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TransactionTypeListCompleted(Me, New TransactionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters products by site, location, filter status, product text, trackable number, GRN
        ''' ID, batch number and dealer code. Integer and String arguments alternate, so the
        ''' compiler catches some position mistakes, but not swaps between two values of the same
        ''' type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalTransferProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function InternalTransferProductList(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intFilterStatus As Integer, ByVal strProduct As String, ByVal strTrackableNumber As String, ByVal intGRNID As Integer, ByVal strBatchNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight values are sent in declared order. For example, InternalTransferProductList(1,
            ' 2, 0, "ab", "", 0, "", "X") sends strProduct = "ab" as the fourth element and
            ' intGRNID = 0 as the sixth.
            Dim results() As Object = Me.Invoke("InternalTransferProductList", New Object() {intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber, intGRNID, strBatchNo, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub InternalTransferProductListAsync(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intFilterStatus As Integer, ByVal strProduct As String, ByVal strTrackableNumber As String, ByVal intGRNID As Integer, ByVal strBatchNo As String, ByVal strDealerCode As String)
            Me.InternalTransferProductListAsync(intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber, intGRNID, strBatchNo, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same eight-element array as the blocking call, followed by the cached delegate
        ''' and the caller's userState.
        ''' </summary>
        Public Overloads Sub InternalTransferProductListAsync(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intFilterStatus As Integer, ByVal strProduct As String, ByVal strTrackableNumber As String, ByVal intGRNID As Integer, ByVal strBatchNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InternalTransferProductListOperationCompleted Is Nothing) Then
                Me.InternalTransferProductListOperationCompleted = AddressOf Me.OnInternalTransferProductListOperationCompleted
            End If
            Me.InvokeAsync("InternalTransferProductList", New Object() {intSiteID, intLocationID, intFilterStatus, strProduct, strTrackableNumber, intGRNID, strBatchNo, strDealerCode}, Me.InternalTransferProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInternalTransferProductListOperationCompleted(ByVal arg As Object)
            ' The filtered product list is discarded when no handler is attached.
            If (Not (Me.InternalTransferProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InternalTransferProductListCompleted(Me, New InternalTransferProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches transfers by ID, reference, sending site, receiving site, transfer status,
        ''' receiving status and a date range. FromDate and ToDate are Date values, which cannot be
        ''' Nothing, so an unset date is sent as Date.MinValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function StockTransferSearch(ByVal StockTransferID As Integer, ByVal Reference As String, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal TransferStatusID As Integer, ByVal ReceivingStatusID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values are sent in declared order. For example, StockTransferSearch(0, "R1", 3,
            ' 5, 1, 2, d1, d2, "X") sends SendingSiteID = 3 and ReceivingSiteID = 5 as the third
            ' and fourth elements, with d1 before d2.
            Dim results() As Object = Me.Invoke("StockTransferSearch", New Object() {StockTransferID, Reference, SendingSiteID, ReceivingSiteID, TransferStatusID, ReceivingStatusID, FromDate, ToDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the search without blocking by forwarding all nine arguments, plus Nothing as
        ''' userState, to the overload that also takes userState.
        ''' </summary>
        Public Overloads Sub StockTransferSearchAsync(ByVal StockTransferID As Integer, ByVal Reference As String, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal TransferStatusID As Integer, ByVal ReceivingStatusID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            Me.StockTransferSearchAsync(StockTransferID, Reference, SendingSiteID, ReceivingSiteID, TransferStatusID, ReceivingStatusID, FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
