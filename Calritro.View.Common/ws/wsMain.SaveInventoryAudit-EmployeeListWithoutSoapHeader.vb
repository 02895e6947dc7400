' Exposes a set of SOAP web-service operations for inventory audits, distribution invoices,
' purchase orders and employee lists as ordinary methods on a client proxy class. Operations
' follow one pattern. A blocking function passes its arguments, in declared order, to the base
' class Invoke and casts the first element of the returned array. Async overloads start the same
' call without blocking, and a private handler turns the framework's InvokeCompletedEventArgs into
' an operation-specific event. The only state the file adds is one callback field per operation,
' filled on the first async call and reused afterwards. Overloads without userState pass Nothing,
' so overlapping calls of one operation look alike in their completion events.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync for SaveInventoryAudit. It is Nothing until the first
        ''' async call creates it, then every later async call on this proxy instance reuses it. The
        ''' fields below work the same way, each for its own operation.
        ''' </summary>
        Private SaveInventoryAuditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveInventoryAuditDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DistributionInvoicePendingListByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the eleven-parameter PurchaseOrderSearch overload, whose async members carry the
        ''' 1 suffix to match its message name.
        ''' </summary>
        Private PurchaseOrderSearch1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderBatchSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderBatchDetailsSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderAdvancedSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurchaseOrderSelectForMailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' With literal use and wrapped style, the request body is one element named after the
        ''' operation, holding one child element per parameter, named after that parameter. Renaming
        ''' a parameter therefore changes the element the service reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInventoryAudit", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveInventoryAudit(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks the method up by this string to read its attributes and parameter list,
            ' so the string must equal the method's name or its MessageName. The array must list
            ' the values in the declared parameter order. A SOAP fault surfaces here as an
            ' exception, not as a result.
            Dim results() As Object = Me.Invoke("SaveInventoryAudit", New Object() {DSChanges, strDealerCode})
            ' Only the return value and ByRef parameters come back in results, so DSChanges itself
            ' is not written back by this method; callers must take the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that leaves userState as Nothing.
        ''' </summary>
        Public Overloads Sub SaveInventoryAuditAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveInventoryAuditAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveInventoryAuditAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Building the delegate only when the field is empty means one delegate per proxy
            ' instance, whatever the number of calls.
            If (Me.SaveInventoryAuditOperationCompleted Is Nothing) Then
                Me.SaveInventoryAuditOperationCompleted = AddressOf Me.OnSaveInventoryAuditOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response arrives, the framework posts the
            ' callback through the synchronization context captured at this call, so on a UI
            ' thread the completed event is raised on that thread.
            Me.InvokeAsync("SaveInventoryAudit", New Object() {DSChanges, strDealerCode}, Me.SaveInventoryAuditOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion arguments and only re-wraps them; no result is read
        ''' or checked here.
        ''' </summary>
        Private Sub OnSaveInventoryAuditOperationCompleted(ByVal arg As Object)
            ' SaveInventoryAuditCompletedEvent is the backing field VB creates for the event. It
            ' is Nothing while nobody has subscribed, and then the result and any error are
            ' silently dropped.
            If (Not (Me.SaveInventoryAuditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so the
                ' returned DataSet sits at index 0 of the results array given to the event
                ' arguments.
                RaiseEvent SaveInventoryAuditCompleted(Me, New SaveInventoryAuditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds an Integer audit id between the changes and the dealer code, and the wire message
        ''' uses that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInventoryAuditDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveInventoryAuditDetail(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The integer is boxed into the object array and serialized from its declared Integer
            ' type.
            Dim results() As Object = Me.Invoke("SaveInventoryAuditDetail", New Object() {DSChanges, iInventoryAuditID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveInventoryAuditDetailAsync(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal strDealerCode As String)
            Me.SaveInventoryAuditDetailAsync(DSChanges, iInventoryAuditID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback and fire-and-return steps as the audit save, keyed to the detail
        ''' operation's own field.
        ''' </summary>
        Public Overloads Sub SaveInventoryAuditDetailAsync(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveInventoryAuditDetailOperationCompleted Is Nothing) Then
                Me.SaveInventoryAuditDetailOperationCompleted = AddressOf Me.OnSaveInventoryAuditDetailOperationCompleted
            End If
            ' The argument array matches the blocking call exactly, so both paths send the same
            ' message.
            Me.InvokeAsync("SaveInventoryAuditDetail", New Object() {DSChanges, iInventoryAuditID, strDealerCode}, Me.SaveInventoryAuditDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveInventoryAuditDetailOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, a failed detail save goes unreported.
            If (Not (Me.SaveInventoryAuditDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveInventoryAuditDetailCompleted(Me, New SaveInventoryAuditDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return element is typed base64Binary, so the byte array travels as base64 text and
        ''' is decoded back to Byte() on arrival.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DistributionInvoicePendingListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DistributionInvoicePendingListByte(ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sDespatchRef As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByRef iCustomerID As Integer, ByVal iDealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' iCustomerID is sent with its current value and, being ByRef, also comes back in the
            ' response.
            Dim results() As Object = Me.Invoke("DistributionInvoicePendingListByte", New Object() {strDealerCode, sSaleOrderRef, sDespatchRef, dtFromDate, dtToDate, iCustomerID, iDealerCategoryID})
            ' The response lists out values after the return value, so results(1) holds the
            ' updated customer id. For example, if the caller passes 0 and the service answers 57,
            ' the caller's variable becomes 57 after this line.
            iCustomerID = CType(results(1),Integer)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Unlike the blocking call, the async overloads take iCustomerID ByVal, so the caller's
        ''' variable never changes. The updated id can only be read from the completion results.
        ''' </summary>
        Public Overloads Sub DistributionInvoicePendingListByteAsync(ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sDespatchRef As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iCustomerID As Integer, ByVal iDealerCategoryID As Integer)
            Me.DistributionInvoicePendingListByteAsync(strDealerCode, sSaleOrderRef, sDespatchRef, dtFromDate, dtToDate, iCustomerID, iDealerCategoryID, Nothing)
        End Sub
        
        Public Overloads Sub DistributionInvoicePendingListByteAsync(ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sDespatchRef As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iCustomerID As Integer, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            If (Me.DistributionInvoicePendingListByteOperationCompleted Is Nothing) Then
                Me.DistributionInvoicePendingListByteOperationCompleted = AddressOf Me.OnDistributionInvoicePendingListByteOperationCompleted
            End If
            ' The array carries the customer id as a plain input value. Any updated id arrives
            ' only with the completion results.
            Me.InvokeAsync("DistributionInvoicePendingListByte", New Object() {strDealerCode, sSaleOrderRef, sDespatchRef, dtFromDate, dtToDate, iCustomerID, iDealerCategoryID}, Me.DistributionInvoicePendingListByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDistributionInvoicePendingListByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DistributionInvoicePendingListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed on, so both the bytes at index 0 and the
                ' customer id at index 1 reach the event arguments.
                RaiseEvent DistributionInvoicePendingListByteCompleted(Me, New DistributionInvoicePendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wire names differ from the method name. The request element is POSearchGeneral and
        ''' the result element is POSearchGeneralResult, while Invoke still uses the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/POSearchGeneral", RequestElementName:="POSearchGeneral", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="POSearchGeneralResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderSearch(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("POSearchGeneralResult")> System.Data.DataSet
            ' This overload sets no MessageName, so its own name PurchaseOrderSearch identifies it
            ' to Invoke.
            Dim results() As Object = Me.Invoke("PurchaseOrderSearch", New Object() {PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' OrderStatusTypeID is a Short here, whereas the advanced search takes its status as
        ''' Integer; each is serialized from its declared type.
        ''' </summary>
        Public Overloads Sub PurchaseOrderSearchAsync(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String)
            Me.PurchaseOrderSearchAsync(PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub PurchaseOrderSearchAsync(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderSearchOperationCompleted Is Nothing) Then
                Me.PurchaseOrderSearchOperationCompleted = AddressOf Me.OnPurchaseOrderSearchOperationCompleted
            End If
            ' The async path still invokes by the name PurchaseOrderSearch, which keeps it bound
            ' to this nine-parameter overload.
            Me.InvokeAsync("PurchaseOrderSearch", New Object() {PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode}, Me.PurchaseOrderSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderSearchCompleted(Me, New PurchaseOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName gives this overload the distinct name PurchaseOrderSearch1, so the proxy can
        ''' tell it apart from the other overload that shares its method name. On the wire it is the
        ''' POSearchWithPOBatchRef element.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="PurchaseOrderSearch1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/POSearchWithPOBatchRef", RequestElementName:="POSearchWithPOBatchRef", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="POSearchWithPOBatchRefResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderSearch(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String) As <System.Xml.Serialization.XmlElementAttribute("POSearchWithPOBatchRefResult")> System.Data.DataSet
            ' The string must be PurchaseOrderSearch1. The plain name would select the
            ' nine-parameter overload's description, which does not match these eleven values.
            Dim results() As Object = Me.Invoke("PurchaseOrderSearch1", New Object() {PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode, PurchaseOrderBatchRef, SaleOrderRef})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Adds PurchaseOrderBatchRef and SaleOrderRef after strDealerCode, and these two go last
        ''' in the message.
        ''' </summary>
        Public Overloads Sub PurchaseOrderSearch1Async(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String)
            Me.PurchaseOrderSearch1Async(PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode, PurchaseOrderBatchRef, SaleOrderRef, Nothing)
        End Sub
        
        Public Overloads Sub PurchaseOrderSearch1Async(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String, ByVal userState As Object)
            If (Me.PurchaseOrderSearch1OperationCompleted Is Nothing) Then
                Me.PurchaseOrderSearch1OperationCompleted = AddressOf Me.OnPurchaseOrderSearch1OperationCompleted
            End If
            ' Uses the same message name and eleven-value array as the blocking call.
            Me.InvokeAsync("PurchaseOrderSearch1", New Object() {PurchaseOrderID, Reference, SiteID, SupplierID, OrderStatusTypeID, FromDate, ToDate, ProductName, strDealerCode, PurchaseOrderBatchRef, SaleOrderRef}, Me.PurchaseOrderSearch1OperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderSearch1OperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderSearch1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with its own event-args type, separate from the nine-parameter search's
                ' event.
                RaiseEvent PurchaseOrderSearch1Completed(Me, New PurchaseOrderSearch1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches batches only by supplier and date range, scoped by dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderBatchSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderBatchSearch(ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order SupplierID, FromDate, ToDate, strDealerCode must match the declared
            ' parameters.
            Dim results() As Object = Me.Invoke("PurchaseOrderBatchSearch", New Object() {SupplierID, FromDate, ToDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderBatchSearchAsync(ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            Me.PurchaseOrderBatchSearchAsync(SupplierID, FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back in the completion event, which lets a caller match
        ''' responses to requests when several batch searches overlap.
        ''' </summary>
        Public Overloads Sub PurchaseOrderBatchSearchAsync(ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderBatchSearchOperationCompleted Is Nothing) Then
                Me.PurchaseOrderBatchSearchOperationCompleted = AddressOf Me.OnPurchaseOrderBatchSearchOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderBatchSearch", New Object() {SupplierID, FromDate, ToDate, strDealerCode}, Me.PurchaseOrderBatchSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderBatchSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderBatchSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderBatchSearchCompleted(Me, New PurchaseOrderBatchSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one batch by supplier and batch reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderBatchDetailsSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderBatchDetailsSearch(ByVal SupplierID As Integer, ByVal PurchaseOrderBatchRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The returned DataSet is taken from index 0. This operation has no ByRef parameters,
            ' so that is the only entry read.
            Dim results() As Object = Me.Invoke("PurchaseOrderBatchDetailsSearch", New Object() {SupplierID, PurchaseOrderBatchRef, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderBatchDetailsSearchAsync(ByVal SupplierID As Integer, ByVal PurchaseOrderBatchRef As String, ByVal strDealerCode As String)
            Me.PurchaseOrderBatchDetailsSearchAsync(SupplierID, PurchaseOrderBatchRef, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only the first call on an instance assigns the callback field.
        ''' </summary>
        Public Overloads Sub PurchaseOrderBatchDetailsSearchAsync(ByVal SupplierID As Integer, ByVal PurchaseOrderBatchRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderBatchDetailsSearchOperationCompleted Is Nothing) Then
                Me.PurchaseOrderBatchDetailsSearchOperationCompleted = AddressOf Me.OnPurchaseOrderBatchDetailsSearchOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderBatchDetailsSearch", New Object() {SupplierID, PurchaseOrderBatchRef, strDealerCode}, Me.PurchaseOrderBatchDetailsSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderBatchDetailsSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderBatchDetailsSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderBatchDetailsSearchCompleted(Me, New PurchaseOrderBatchDetailsSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter Fromdate has a lower-case d, and because element names follow parameter
        ''' names, the request element is spelled the same way. Changing the spelling changes what
        ''' the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderAdvancedSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderAdvancedSearch(ByVal PurchaseOrderID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal PurchaseOrderGlobalID As Integer, ByVal Product As String, ByVal OrderStatusID As Integer, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values, ordered to match the advanced-search parameters, not the general
            ' search's order.
            Dim results() As Object = Me.Invoke("PurchaseOrderAdvancedSearch", New Object() {PurchaseOrderID, SiteID, SupplierID, PurchaseOrderGlobalID, Product, OrderStatusID, Fromdate, ToDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderAdvancedSearchAsync(ByVal PurchaseOrderID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal PurchaseOrderGlobalID As Integer, ByVal Product As String, ByVal OrderStatusID As Integer, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            Me.PurchaseOrderAdvancedSearchAsync(PurchaseOrderID, SiteID, SupplierID, PurchaseOrderGlobalID, Product, OrderStatusID, Fromdate, ToDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the advanced search without blocking. The result is delivered only through its
        ''' completed event.
        ''' </summary>
        Public Overloads Sub PurchaseOrderAdvancedSearchAsync(ByVal PurchaseOrderID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal PurchaseOrderGlobalID As Integer, ByVal Product As String, ByVal OrderStatusID As Integer, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderAdvancedSearchOperationCompleted Is Nothing) Then
                Me.PurchaseOrderAdvancedSearchOperationCompleted = AddressOf Me.OnPurchaseOrderAdvancedSearchOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderAdvancedSearch", New Object() {PurchaseOrderID, SiteID, SupplierID, PurchaseOrderGlobalID, Product, OrderStatusID, Fromdate, ToDate, strDealerCode}, Me.PurchaseOrderAdvancedSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderAdvancedSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderAdvancedSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderAdvancedSearchCompleted(Me, New PurchaseOrderAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PurchaseOrderSelect and PurchaseOrderSelectForMail have the same signature and differ
        ''' only in the operation name and SOAP action sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderSelect(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Selects one order by id for the given dealer.
            Dim results() As Object = Me.Invoke("PurchaseOrderSelect", New Object() {PurchaseOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderSelectAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderSelectAsync(PurchaseOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each overlapping call passing Nothing as userState gives its handler no way to tell
        ''' which request finished.
        ''' </summary>
        Public Overloads Sub PurchaseOrderSelectAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderSelectOperationCompleted Is Nothing) Then
                Me.PurchaseOrderSelectOperationCompleted = AddressOf Me.OnPurchaseOrderSelectOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderSelect", New Object() {PurchaseOrderID, strDealerCode}, Me.PurchaseOrderSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderSelectCompleted(Me, New PurchaseOrderSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as PurchaseOrderSelect, sent under the ForMail operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSelectForMail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderSelectForMail(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("PurchaseOrderSelectForMail", New Object() {PurchaseOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderSelectForMailAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderSelectForMailAsync(PurchaseOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub PurchaseOrderSelectForMailAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderSelectForMailOperationCompleted Is Nothing) Then
                Me.PurchaseOrderSelectForMailOperationCompleted = AddressOf Me.OnPurchaseOrderSelectForMailOperationCompleted
            End If
            ' The operation name string decides which server operation runs, since the two select
            ' calls send identical arguments.
            Me.InvokeAsync("PurchaseOrderSelectForMail", New Object() {PurchaseOrderID, strDealerCode}, Me.PurchaseOrderSelectForMailOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderSelectForMailOperationCompleted(ByVal arg As Object)
            ' Checks its own backing field, so subscribers to the plain select event are not told
            ' about this call.
            If (Not (Me.PurchaseOrderSelectForMailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderSelectForMailCompleted(Me, New PurchaseOrderSelectForMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the dealer code and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeListWithoutSoapHeader", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeListWithoutSoapHeader(ByVal strDealerCode As String) As System.Data.DataSet
            ' The single-value array carries strDealerCode, the only parameter.
            Dim results() As Object = Me.Invoke("EmployeeListWithoutSoapHeader", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions of overlapping calls look alike.
        ''' </summary>
        Public Overloads Sub EmployeeListWithoutSoapHeaderAsync(ByVal strDealerCode As String)
            Me.EmployeeListWithoutSoapHeaderAsync(strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
