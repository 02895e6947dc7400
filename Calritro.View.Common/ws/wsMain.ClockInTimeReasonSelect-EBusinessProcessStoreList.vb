' Wraps a set of remote SOAP operations so callers can reach them through ordinary method calls on
' this proxy, with each one taking a dealer code string as its last argument. Each operation has
' three parts: a blocking function that calls Invoke and casts the first returned value, two Async
' overloads that start the same request through InvokeAsync, and a private handler that turns the
' base class's completion data into an operation-specific event. The Async path shares state on
' the instance: a cached callback delegate for each operation and the handlers attached to its
' Completed event. Option Strict Off allows implicit narrowing conversions anywhere in this file,
' though each result here is cast explicitly.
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
        ''' The SOAP action and namespaces shown here must match what the service expects, or the
        ''' server will reject or misroute the request. With Literal use and Wrapped style, the
        ''' arguments are sent as child elements named after the parameters, inside an element named
        ''' after the operation. Renaming a parameter therefore changes the XML on the wire, even
        ''' though Visual Basic callers would compile unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInTimeReasonSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockInTimeReasonSelect(ByVal ClockInTimeReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the operation's metadata by this string, so it must stay identical to
            ' the function name. The object array must list the arguments in the same order as the
            ' declared parameters, because they are serialized by position. The call blocks until
            ' the response arrives, and a SOAP fault comes back as an exception rather than as a
            ' result.
            Dim results() As Object = Me.Invoke("ClockInTimeReasonSelect", New Object() {ClockInTimeReasonID, strDealerCode})
            ' Element 0 of the results array holds the operation's return value. Any out or ByRef
            ' values would follow it, and none are declared here. If the service returns no
            ' DataSet element, the cast yields Nothing rather than failing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state, so completion handlers cannot tell apart
        ''' concurrent calls started this way.
        ''' </summary>
        Public Overloads Sub ClockInTimeReasonSelectAsync(ByVal ClockInTimeReasonID As Integer, ByVal strDealerCode As String)
            Me.ClockInTimeReasonSelectAsync(ClockInTimeReasonID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is handed back unchanged in the completed event's arguments.
        ''' Callers running several requests at once can use it to match each result to the request
        ''' that started it.
        ''' </summary>
        Public Overloads Sub ClockInTimeReasonSelectAsync(ByVal ClockInTimeReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then cached in the field. Every
            ' later async call on this instance reuses the same delegate instead of allocating a
            ' new one.
            If (Me.ClockInTimeReasonSelectOperationCompleted Is Nothing) Then
                Me.ClockInTimeReasonSelectOperationCompleted = AddressOf Me.OnClockInTimeReasonSelectOperationCompleted
            End If
            ' This returns as soon as the request is started. The cached delegate is called later
            ' with the outcome, and the base class's event-based asynchronous pattern usually
            ' routes that call to the synchronization context of the thread that started the
            ' request.
            Me.InvokeAsync("ClockInTimeReasonSelect", New Object() {ClockInTimeReasonID, strDealerCode}, Me.ClockInTimeReasonSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished async ClockInTimeReasonSelect call, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OnClockInTimeReasonSelectOperationCompleted(ByVal arg As Object)
            ' This reads the compiler-backed field behind the ClockInTimeReasonSelectCompleted
            ' event. When no handler is attached, no event arguments are built and the result is
            ' dropped.
            If (Not (Me.ClockInTimeReasonSelectCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes this type to its callback, so the cast only ever sees
                ' the expected object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results array, the error, the cancel flag and the user state
                ' through to the typed arguments. A failed call therefore still raises the event,
                ' with Error set, and the handler must check it before reading any result.
                RaiseEvent ClockInTimeReasonSelectCompleted(Me, New ClockInTimeReasonSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the other operations. The action name here is the update operation, so
        ''' the DataSet travels to the service as a message parameter named dsChanges.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInTimeReasonUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockInTimeReasonUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the whole dsChanges DataSet, serialized as XML, along with the dealer code.
            ' The server's reply is read back as a separate DataSet.
            Dim results() As Object = Me.Invoke("ClockInTimeReasonUpdate", New Object() {dsChanges, strDealerCode})
            ' The caller gets a new DataSet built from the response XML, not the dsChanges object
            ' it passed in. Any reconciliation with local data has to use this return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ClockInTimeReasonUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ClockInTimeReasonUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Works like the select path, but with its own cached delegate field, so the two
        ''' operations never share a callback.
        ''' </summary>
        Public Overloads Sub ClockInTimeReasonUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ClockInTimeReasonUpdateOperationCompleted Is Nothing) Then
                Me.ClockInTimeReasonUpdateOperationCompleted = AddressOf Me.OnClockInTimeReasonUpdateOperationCompleted
            End If
            Me.InvokeAsync("ClockInTimeReasonUpdate", New Object() {dsChanges, strDealerCode}, Me.ClockInTimeReasonUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnClockInTimeReasonUpdateOperationCompleted(ByVal arg As Object)
            ' If no subscriber is attached when the update finishes, its outcome, including any
            ' Error, is silently ignored.
            If (Not (Me.ClockInTimeReasonUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClockInTimeReasonUpdateCompleted(Me, New ClockInTimeReasonUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is spelled DSChanges here, unlike dsChanges in the update method. The
        ''' element name sent on the wire follows this exact spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInsurance", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveInsurance(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as ClockInTimeReasonUpdate: a changes DataSet followed by the
            ' dealer code, sent under the SaveInsurance action.
            Dim results() As Object = Me.Invoke("SaveInsurance", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveInsuranceAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveInsuranceAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Gives SaveInsurance its own cached callback and its own completion event, independent of
        ''' every other operation on the proxy.
        ''' </summary>
        Public Overloads Sub SaveInsuranceAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveInsuranceOperationCompleted Is Nothing) Then
                Me.SaveInsuranceOperationCompleted = AddressOf Me.OnSaveInsuranceOperationCompleted
            End If
            Me.InvokeAsync("SaveInsurance", New Object() {DSChanges, strDealerCode}, Me.SaveInsuranceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveInsuranceOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers to SaveInsuranceCompleted only, not to any other event on the
            ' proxy.
            If (Not (Me.SaveInsuranceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveInsuranceCompleted(Me, New SaveInsuranceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that takes no argument besides the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessSupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EBusinessSupplierList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array holds a single element because the dealer code is the only
            ' parameter.
            Dim results() As Object = Me.Invoke("EBusinessSupplierList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EBusinessSupplierListAsync(ByVal strDealerCode As String)
            Me.EBusinessSupplierListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState argument is optional in practice: the one-argument overload above supplies
        ''' Nothing for it.
        ''' </summary>
        Public Overloads Sub EBusinessSupplierListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EBusinessSupplierListOperationCompleted Is Nothing) Then
                Me.EBusinessSupplierListOperationCompleted = AddressOf Me.OnEBusinessSupplierListOperationCompleted
            End If
            Me.InvokeAsync("EBusinessSupplierList", New Object() {strDealerCode}, Me.EBusinessSupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEBusinessSupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EBusinessSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EBusinessSupplierListCompleted(Me, New EBusinessSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two source lines and joined with the ampersand. The
        ''' joined value ends in the full operation name, so the split does not affect what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessSupplierListBySupplierTy"& _ 
            "pe", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EBusinessSupplierListBySupplierType(ByVal SupplierTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SupplierTypeID goes first and the dealer code second, matching the declared
            ' parameter order the serializer depends on.
            Dim results() As Object = Me.Invoke("EBusinessSupplierListBySupplierType", New Object() {SupplierTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EBusinessSupplierListBySupplierTypeAsync(ByVal SupplierTypeID As Integer, ByVal strDealerCode As String)
            Me.EBusinessSupplierListBySupplierTypeAsync(SupplierTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the filtered supplier query without blocking. The result arrives through
        ''' EBusinessSupplierListBySupplierTypeCompleted.
        ''' </summary>
        Public Overloads Sub EBusinessSupplierListBySupplierTypeAsync(ByVal SupplierTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EBusinessSupplierListBySupplierTypeOperationCompleted Is Nothing) Then
                Me.EBusinessSupplierListBySupplierTypeOperationCompleted = AddressOf Me.OnEBusinessSupplierListBySupplierTypeOperationCompleted
            End If
            Me.InvokeAsync("EBusinessSupplierListBySupplierType", New Object() {SupplierTypeID, strDealerCode}, Me.EBusinessSupplierListBySupplierTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnEBusinessSupplierListBySupplierTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.EBusinessSupplierListBySupplierTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EBusinessSupplierListBySupplierTypeCompleted(Me, New EBusinessSupplierListBySupplierTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four parameters by name: supplierID, bWithDetails, siteID and strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDataList(ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Boolean and Integer arguments are boxed into the object array and serialized as
            ' XML schema boolean and int values.
            Dim results() As Object = Me.Invoke("SaleDataList", New Object() {supplierID, bWithDetails, siteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleDataListAsync(ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String)
            Me.SaleDataListAsync(supplierID, bWithDetails, siteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' All four query values are captured in the request when it starts, so changing the
        ''' caller's variables afterwards has no effect on this call.
        ''' </summary>
        Public Overloads Sub SaleDataListAsync(ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleDataListOperationCompleted Is Nothing) Then
                Me.SaleDataListOperationCompleted = AddressOf Me.OnSaleDataListOperationCompleted
            End If
            Me.InvokeAsync("SaleDataList", New Object() {supplierID, bWithDetails, siteID, strDealerCode}, Me.SaleDataListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleDataListOperationCompleted(ByVal arg As Object)
            ' A SaleDataList result that finishes with no subscriber attached is discarded,
            ' including any error.
            If (Not (Me.SaleDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleDataListCompleted(Me, New SaleDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name must match the service exactly, character for character, so keep its
        ''' spelling here, in the Invoke strings and in the event names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDataListForSeletedInvoices", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDataListForSeletedInvoices(ByVal strInvoiceIDs As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' strInvoiceIDs is sent as a single string element. Any splitting of the IDs inside it
            ' happens on the service side, not in this proxy.
            Dim results() As Object = Me.Invoke("SaleDataListForSeletedInvoices", New Object() {strInvoiceIDs, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleDataListForSeletedInvoicesAsync(ByVal strInvoiceIDs As String, ByVal strDealerCode As String)
            Me.SaleDataListForSeletedInvoicesAsync(strInvoiceIDs, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same spelling of the operation name for its delegate field, its handler and the
        ''' InvokeAsync string, and all three must stay consistent.
        ''' </summary>
        Public Overloads Sub SaleDataListForSeletedInvoicesAsync(ByVal strInvoiceIDs As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleDataListForSeletedInvoicesOperationCompleted Is Nothing) Then
                Me.SaleDataListForSeletedInvoicesOperationCompleted = AddressOf Me.OnSaleDataListForSeletedInvoicesOperationCompleted
            End If
            Me.InvokeAsync("SaleDataListForSeletedInvoices", New Object() {strInvoiceIDs, strDealerCode}, Me.SaleDataListForSeletedInvoicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleDataListForSeletedInvoicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleDataListForSeletedInvoicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleDataListForSeletedInvoicesCompleted(Me, New SaleDataListForSeletedInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the widest signature in the file, with seven parameters. Each one becomes a
        ''' named element, in declared order, inside the SaleDataSearch request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDataSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDataSearch(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal bExported As Boolean, ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two Date values are serialized as XML dateTime values. Their Kind affects how
            ' any time zone offset is written, which the service then interprets.
            Dim results() As Object = Me.Invoke("SaleDataSearch", New Object() {dtStartDate, dtEndDate, bExported, supplierID, bWithDetails, siteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleDataSearchAsync(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal bExported As Boolean, ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String)
            Me.SaleDataSearchAsync(dtStartDate, dtEndDate, bExported, supplierID, bWithDetails, siteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The search arguments are packed in the same order as in the synchronous method, so the
        ''' two paths send identical requests.
        ''' </summary>
        Public Overloads Sub SaleDataSearchAsync(ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal bExported As Boolean, ByVal supplierID As Integer, ByVal bWithDetails As Boolean, ByVal siteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleDataSearchOperationCompleted Is Nothing) Then
                Me.SaleDataSearchOperationCompleted = AddressOf Me.OnSaleDataSearchOperationCompleted
            End If
            Me.InvokeAsync("SaleDataSearch", New Object() {dtStartDate, dtEndDate, bExported, supplierID, bWithDetails, siteID, strDealerCode}, Me.SaleDataSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleDataSearchOperationCompleted(ByVal arg As Object)
            ' Only SaleDataSearchCompleted subscribers are checked here. A caller that starts a
            ' search without attaching a handler never sees its result.
            If (Not (Me.SaleDataSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleDataSearchCompleted(Me, New SaleDataSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the dealer code, like EBusinessSupplierList, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListMarketing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryListMarketing(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the category DataSet arrives or a fault is thrown.
            Dim results() As Object = Me.Invoke("ProductCategoryListMarketing", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategoryListMarketingAsync(ByVal strDealerCode As String)
            Me.ProductCategoryListMarketingAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is cached on first use, as in the other operations, so repeated calls reuse
        ''' one callback object.
        ''' </summary>
        Public Overloads Sub ProductCategoryListMarketingAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryListMarketingOperationCompleted Is Nothing) Then
                Me.ProductCategoryListMarketingOperationCompleted = AddressOf Me.OnProductCategoryListMarketingOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryListMarketing", New Object() {strDealerCode}, Me.ProductCategoryListMarketingOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategoryListMarketingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryListMarketingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryListMarketingCompleted(Me, New ProductCategoryListMarketingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the DataSet operations, this one declares a Boolean return, which the service
        ''' sends as a boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceUpdateMarketingStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceUpdateMarketingStatus(ByVal dsMarketingData As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The marketing DataSet is serialized in full as XML, so large sets increase the
            ' request size in direct proportion.
            Dim results() As Object = Me.Invoke("InvoiceUpdateMarketingStatus", New Object() {dsMarketingData, strDealerCode})
            ' The cast unboxes the deserialized Boolean. If the results array held Nothing, CType
            ' would yield False, making an absent value look like an ordinary false.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub InvoiceUpdateMarketingStatusAsync(ByVal dsMarketingData As System.Data.DataSet, ByVal strDealerCode As String)
            Me.InvoiceUpdateMarketingStatusAsync(dsMarketingData, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The typed completion arguments built later carry the raw results array, and the Boolean
        ''' sits at index 0 of that array.
        ''' </summary>
        Public Overloads Sub InvoiceUpdateMarketingStatusAsync(ByVal dsMarketingData As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InvoiceUpdateMarketingStatusOperationCompleted Is Nothing) Then
                Me.InvoiceUpdateMarketingStatusOperationCompleted = AddressOf Me.OnInvoiceUpdateMarketingStatusOperationCompleted
            End If
            Me.InvokeAsync("InvoiceUpdateMarketingStatus", New Object() {dsMarketingData, strDealerCode}, Me.InvoiceUpdateMarketingStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceUpdateMarketingStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.InvoiceUpdateMarketingStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoiceUpdateMarketingStatusCompleted(Me, New InvoiceUpdateMarketingStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a process identifier and the dealer code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessProcessList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EBusinessProcessList(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' EBusinessProcessID is passed as an Integer. Zero, negative or unknown values are
            ' sent as they are, since this proxy does no validation.
            Dim results() As Object = Me.Invoke("EBusinessProcessList", New Object() {EBusinessProcessID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EBusinessProcessListAsync(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String)
            Me.EBusinessProcessListAsync(EBusinessProcessID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request goes out under the EBusinessProcessList action with the same two arguments
        ''' as the synchronous call.
        ''' </summary>
        Public Overloads Sub EBusinessProcessListAsync(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EBusinessProcessListOperationCompleted Is Nothing) Then
                Me.EBusinessProcessListOperationCompleted = AddressOf Me.OnEBusinessProcessListOperationCompleted
            End If
            Me.InvokeAsync("EBusinessProcessList", New Object() {EBusinessProcessID, strDealerCode}, Me.EBusinessProcessListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEBusinessProcessListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EBusinessProcessListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EBusinessProcessListCompleted(Me, New EBusinessProcessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response is a single string element rather than a DataSet, so the cast below targets
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEBusinessProcessStoreCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEBusinessProcessStoreCode(ByVal iEBusinessProcessID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As String
            ' Three arguments go out in order: process ID, site ID, then dealer code.
            Dim results() As Object = Me.Invoke("GetEBusinessProcessStoreCode", New Object() {iEBusinessProcessID, iSiteID, strDealerCode})
            ' A missing or nil string element in the response comes back as Nothing, which callers
            ' should handle before using the code.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetEBusinessProcessStoreCodeAsync(ByVal iEBusinessProcessID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.GetEBusinessProcessStoreCodeAsync(iEBusinessProcessID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own delegate, so a store-code request and a store-list request can be
        ''' outstanding at the same time without sharing a callback.
        ''' </summary>
        Public Overloads Sub GetEBusinessProcessStoreCodeAsync(ByVal iEBusinessProcessID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetEBusinessProcessStoreCodeOperationCompleted Is Nothing) Then
                Me.GetEBusinessProcessStoreCodeOperationCompleted = AddressOf Me.OnGetEBusinessProcessStoreCodeOperationCompleted
            End If
            Me.InvokeAsync("GetEBusinessProcessStoreCode", New Object() {iEBusinessProcessID, iSiteID, strDealerCode}, Me.GetEBusinessProcessStoreCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEBusinessProcessStoreCodeOperationCompleted(ByVal arg As Object)
            ' The handler builds GetEBusinessProcessStoreCodeCompletedEventArgs only when a
            ' subscriber is attached.
            If (Not (Me.GetEBusinessProcessStoreCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEBusinessProcessStoreCodeCompleted(Me, New GetEBusinessProcessStoreCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter names as EBusinessProcessList, but a different action, so the
        ''' service handles it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessProcessStoreList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EBusinessProcessStoreList(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the process ID and dealer code in declared order under the
            ' EBusinessProcessStoreList name.
            Dim results() As Object = Me.Invoke("EBusinessProcessStoreList", New Object() {EBusinessProcessID, strDealerCode})
            ' Returns the DataSet from the first result slot, or Nothing if the response contained
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the three-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub EBusinessProcessStoreListAsync(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String)
            Me.EBusinessProcessStoreListAsync(EBusinessProcessID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as the synchronous call, plus an optional user state that comes
        ''' back in the completion event.
        ''' </summary>
        Public Overloads Sub EBusinessProcessStoreListAsync(ByVal EBusinessProcessID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first async store-list call and kept for every later
            ' one on this proxy instance.
            If (Me.EBusinessProcessStoreListOperationCompleted Is Nothing) Then
                Me.EBusinessProcessStoreListOperationCompleted = AddressOf Me.OnEBusinessProcessStoreListOperationCompleted
            End If
            ' The request is started without blocking.
            ' OnEBusinessProcessStoreListOperationCompleted receives the outcome through the
            ' cached delegate.
            Me.InvokeAsync("EBusinessProcessStoreList", New Object() {EBusinessProcessID, strDealerCode}, Me.EBusinessProcessStoreListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
