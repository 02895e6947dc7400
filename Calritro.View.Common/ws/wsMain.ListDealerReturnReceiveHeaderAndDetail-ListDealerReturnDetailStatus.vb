' Client-side calls to the remote dealer-return service. They fetch and save DataSets, and one
' returns a byte array, over SOAP through the base SoapHttpClientProtocol. Each operation follows
' one pattern. A blocking function calls Invoke and casts the first result. An Async overload
' without userState forwards to one with userState. That overload lazily binds a per-operation
' callback field and starts InvokeAsync. The matching On…OperationCompleted handler unwraps
' InvokeCompletedEventArgs into a typed event. The operation name strings and the order of the
' parameter arrays tie each call to the SOAP attributes on its blocking function, so they must
' stay in step with those signatures.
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
        Public Overloads Sub DealerReturnReceiveOpenSelectedCompressedAsync(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and then reused for every
            ' later call of this operation, so repeated calls do not build new delegates.
            If (Me.DealerReturnReceiveOpenSelectedCompressedOperationCompleted Is Nothing) Then
                Me.DealerReturnReceiveOpenSelectedCompressedOperationCompleted = AddressOf Me.OnDealerReturnReceiveOpenSelectedCompressedOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is later posted through the
            ' synchronization context captured when the call started, so in a UI client the
            ' completed event is raised on the thread that began the call. The array follows the
            ' parameter order of the operation's declared signature.
            Me.InvokeAsync("DealerReturnReceiveOpenSelectedCompressed", New Object() {SaleOrderID, GetCustomerInfo, GetInvoiceData, InvoiceID, GetSaleData, strDealerCode}, Me.DealerReturnReceiveOpenSelectedCompressedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler passed to InvokeAsync. It receives the outcome of one async call as a
        ''' plain Object.
        ''' </summary>
        Private Sub OnDealerReturnReceiveOpenSelectedCompressedOperationCompleted(ByVal arg As Object)
            ' If no handler has subscribed to the completed event, the result, including any
            ' error, is silently dropped.
            If (Not (Me.DealerReturnReceiveOpenSelectedCompressedCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always completes its callback with an
                ' InvokeCompletedEventArgs. Results is the raw object array, with the return value
                ' at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so subscribers should check them
                ' before using the results. UserState lets a subscriber tell apart concurrent
                ' calls that share this one event.
                RaiseEvent DealerReturnReceiveOpenSelectedCompressedCompleted(Me, New DealerReturnReceiveOpenSelectedCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnReceiveHeaderAndDeta"& _ 
            "il", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnReceiveHeaderAndDetail(ByVal DealerReturnReceiveID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. The name string selects this function's
            ' SOAP attributes for the envelope layout, so it must match the name the proxy knows
            ' the operation by. A SOAP fault from the server surfaces here as a SoapException
            ' rather than as a return value.
            Dim results() As Object = Me.Invoke("ListDealerReturnReceiveHeaderAndDetail", New Object() {DealerReturnReceiveID, strDealerCode})
            ' Index 0 holds the return value. A nil response element gives Nothing, and CType
            ' passes Nothing through as a Nothing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnReceiveHeaderAndDetailAsync(ByVal DealerReturnReceiveID As Integer, ByVal strDealerCode As String)
            ' Convenience overload. It starts the call with no userState, so completions from
            ' overlapping calls made this way cannot be told apart by state.
            Me.ListDealerReturnReceiveHeaderAndDetailAsync(DealerReturnReceiveID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnReceiveHeaderAndDetailAsync(ByVal DealerReturnReceiveID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy binding as the other operations, through this operation's own callback
            ' field.
            If (Me.ListDealerReturnReceiveHeaderAndDetailOperationCompleted Is Nothing) Then
                Me.ListDealerReturnReceiveHeaderAndDetailOperationCompleted = AddressOf Me.OnListDealerReturnReceiveHeaderAndDetailOperationCompleted
            End If
            ' The arguments must be in the same order as in the blocking
            ' ListDealerReturnReceiveHeaderAndDetail, because both are serialized against that
            ' signature.
            Me.InvokeAsync("ListDealerReturnReceiveHeaderAndDetail", New Object() {DealerReturnReceiveID, strDealerCode}, Me.ListDealerReturnReceiveHeaderAndDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into the typed event for the header-and-detail query.
        ''' </summary>
        Private Sub OnListDealerReturnReceiveHeaderAndDetailOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the callback does nothing.
            If (Not (Me.ListDealerReturnReceiveHeaderAndDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListDealerReturnReceiveHeaderAndDetailCompleted(Me, New ListDealerReturnReceiveHeaderAndDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveSaveWithTransaction"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnReceiveSaveWithTransaction(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DSChanges DataSet is serialized into the request. The DataSet returned by
            ' the server is a separate object built from the response, not DSChanges itself.
            Dim results() As Object = Me.Invoke("DealerReturnReceiveSaveWithTransaction", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveSaveWithTransactionAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DealerReturnReceiveSaveWithTransactionAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveSaveWithTransactionAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Bound once, then reused for later save calls.
            If (Me.DealerReturnReceiveSaveWithTransactionOperationCompleted Is Nothing) Then
                Me.DealerReturnReceiveSaveWithTransactionOperationCompleted = AddressOf Me.OnDealerReturnReceiveSaveWithTransactionOperationCompleted
            End If
            ' The save runs in the background. Its outcome, including any server fault, reaches
            ' callers only through the completed event's Error and Results.
            Me.InvokeAsync("DealerReturnReceiveSaveWithTransaction", New Object() {DSChanges, strDealerCode}, Me.DealerReturnReceiveSaveWithTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unwraps the save completion into its typed event arguments.
        ''' </summary>
        Private Sub OnDealerReturnReceiveSaveWithTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnReceiveSaveWithTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) from the server's reply is what the typed arguments expose to the
                ' subscriber.
                RaiseEvent DealerReturnReceiveSaveWithTransactionCompleted(Me, New DealerReturnReceiveSaveWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnStatus(ByVal strDealerCode As String) As System.Data.DataSet
            ' The only argument is the dealer code, wrapped in a one-element array.
            Dim results() As Object = Me.Invoke("ListDealerReturnStatus", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnStatusAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ListDealerReturnStatusAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnStatusAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, one-time binding of the status-list callback.
            If (Me.ListDealerReturnStatusOperationCompleted Is Nothing) Then
                Me.ListDealerReturnStatusOperationCompleted = AddressOf Me.OnListDealerReturnStatusOperationCompleted
            End If
            ' Starts the status query in the background.
            Me.InvokeAsync("ListDealerReturnStatus", New Object() {strDealerCode}, Me.ListDealerReturnStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnListDealerReturnStatusOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion is dropped.
            If (Not (Me.ListDealerReturnStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState to the typed event arguments.
                RaiseEvent ListDealerReturnStatusCompleted(Me, New ListDealerReturnStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItemSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnItemSearch(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDespatchRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The ten arguments go in signature order. For example, FromDate is at index 6 and
            ' ToDate at index 7. Date values are written as XML dateTime values by the serializer,
            ' and reordering the array would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("ListDealerReturnItemSearch", New Object() {iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDespatchRef, strDealerCode})
            ' Casts the first result to the search DataSet. A nil response yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnItemSearchAsync(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDespatchRef As String, ByVal strDealerCode As String)
            ' Passes all ten search arguments through unchanged and adds a Nothing userState.
            Me.ListDealerReturnItemSearchAsync(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDespatchRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnItemSearchAsync(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDespatchRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the search completion callback on first use.
            If (Me.ListDealerReturnItemSearchOperationCompleted Is Nothing) Then
                Me.ListDealerReturnItemSearchOperationCompleted = AddressOf Me.OnListDealerReturnItemSearchOperationCompleted
            End If
            ' The array must list the arguments in exactly the order used by the blocking search
            ' call above.
            Me.InvokeAsync("ListDealerReturnItemSearch", New Object() {iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDespatchRef, strDealerCode}, Me.ListDealerReturnItemSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the item search.
        ''' </summary>
        Private Sub OnListDealerReturnItemSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListDealerReturnItemSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when at least one handler is attached, as checked just above.
                RaiseEvent ListDealerReturnItemSearchCompleted(Me, New ListDealerReturnItemSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerSimple", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerSimple(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the customer ID and dealer code as the two wrapped request elements.
            Dim results() As Object = Me.Invoke("ListDealerSimple", New Object() {iCustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerSimpleAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ListDealerSimpleAsync(iCustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerSimpleAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reused delegate for every ListDealerSimple async call.
            If (Me.ListDealerSimpleOperationCompleted Is Nothing) Then
                Me.ListDealerSimpleOperationCompleted = AddressOf Me.OnListDealerSimpleOperationCompleted
            End If
            ' Starts the dealer lookup in the background.
            Me.InvokeAsync("ListDealerSimple", New Object() {iCustomerID, strDealerCode}, Me.ListDealerSimpleOperationCompleted, userState)
        End Sub
        
        Private Sub OnListDealerSimpleOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the reply is ignored.
            If (Not (Me.ListDealerSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListDealerSimpleCompleted(Me, New ListDealerSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnDetail(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both the return ID and the detail ID are sent. How the server treats either one is
            ' decided on the server side, not here.
            Dim results() As Object = Me.Invoke("ListDealerReturnDetail", New Object() {iDealerReturnID, iDealerReturnDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnDetailAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ListDealerReturnDetailAsync(iDealerReturnID, iDealerReturnDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnDetailAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time binding of the detail-list callback.
            If (Me.ListDealerReturnDetailOperationCompleted Is Nothing) Then
                Me.ListDealerReturnDetailOperationCompleted = AddressOf Me.OnListDealerReturnDetailOperationCompleted
            End If
            ' Same three arguments in the same order as the blocking ListDealerReturnDetail.
            Me.InvokeAsync("ListDealerReturnDetail", New Object() {iDealerReturnID, iDealerReturnDetailID, strDealerCode}, Me.ListDealerReturnDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for the detail list.
        ''' </summary>
        Private Sub OnListDealerReturnDetailOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event is raised.
            If (Not (Me.ListDealerReturnDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListDealerReturnDetailCompleted(Me, New ListDealerReturnDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnDeatailSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnDeatailSelect(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name string is spelled exactly as in the SOAP action of this
            ' function's attribute. Correcting the spelling in only one place would break the
            ' lookup or the server dispatch.
            Dim results() As Object = Me.Invoke("DealerReturnDeatailSelect", New Object() {iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnDeatailSelectAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DealerReturnDeatailSelectAsync(iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnDeatailSelectAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy binding for the detail-select callback.
            If (Me.DealerReturnDeatailSelectOperationCompleted Is Nothing) Then
                Me.DealerReturnDeatailSelectOperationCompleted = AddressOf Me.OnDealerReturnDeatailSelectOperationCompleted
            End If
            ' Passes bAuthorisedOnly as the third element, matching the blocking signature.
            Me.InvokeAsync("DealerReturnDeatailSelect", New Object() {iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, strDealerCode}, Me.DealerReturnDeatailSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for the detail select.
        ''' </summary>
        Private Sub OnDealerReturnDeatailSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnDeatailSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the raw Results array. Index 0 holds the DataSet.
                RaiseEvent DealerReturnDeatailSelectCompleted(Me, New DealerReturnDeatailSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnDeatailSelectWithDealerInfo"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnDeatailSelectWithDealerInfo(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This operation returns bytes, not a DataSet. The base64Binary data type on the
            ' return value makes the serializer decode the response text into a Byte array.
            Dim results() As Object = Me.Invoke("DealerReturnDeatailSelectWithDealerInfo", New Object() {iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, iDealerID, strDealerCode})
            ' Returns the decoded bytes as received. Nothing here interprets their content.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnDeatailSelectWithDealerInfoAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DealerReturnDeatailSelectWithDealerInfoAsync(iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, iDealerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnDeatailSelectWithDealerInfoAsync(ByVal iDealerReturnID As Integer, ByVal iDealerReturnDetailID As Integer, ByVal bAuthorisedOnly As Boolean, ByVal iDealerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time binding of the callback for the byte-returning operation.
            If (Me.DealerReturnDeatailSelectWithDealerInfoOperationCompleted Is Nothing) Then
                Me.DealerReturnDeatailSelectWithDealerInfoOperationCompleted = AddressOf Me.OnDealerReturnDeatailSelectWithDealerInfoOperationCompleted
            End If
            ' Five arguments, with iDealerID inserted before the dealer code as in the blocking
            ' call.
            Me.InvokeAsync("DealerReturnDeatailSelectWithDealerInfo", New Object() {iDealerReturnID, iDealerReturnDetailID, bAuthorisedOnly, iDealerID, strDealerCode}, Me.DealerReturnDeatailSelectWithDealerInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion whose Results(0) is a Byte array, not a DataSet.
        ''' </summary>
        Private Sub OnDealerReturnDeatailSelectWithDealerInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnDeatailSelectWithDealerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a subscriber is attached.
                RaiseEvent DealerReturnDeatailSelectWithDealerInfoCompleted(Me, New DealerReturnDeatailSelectWithDealerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="DealerReturnReceiveOpenSelected1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveOpenSelectedForNewDe"& _ 
            "alerReturn", RequestElementName:="DealerReturnReceiveOpenSelectedForNewDealerReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DealerReturnReceiveOpenSelectedForNewDealerReturnResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function DealerReturnReceiveOpenSelected(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DealerReturnReceiveOpenSelectedForNewDealerReturnResult")> System.Data.DataSet
            ' The VB name is overloaded, so Invoke identifies this operation by its MessageName,
            ' DealerReturnReceiveOpenSelected1. On the wire, the request and response use the
            ' …ForNewDealerReturn element names from the attribute.
            Dim results() As Object = Me.Invoke("DealerReturnReceiveOpenSelected1", New Object() {DealerReturnID, bGetCustomerData, bGetSaleData, strDealerCode})
            ' The result element name is remapped by the XmlElementAttribute on the return type.
            ' The value still arrives at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveOpenSelected1Async(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String)
            ' The async members take the MessageName with its 1 suffix, which keeps them distinct
            ' from any other DealerReturnReceiveOpenSelected operation.
            Me.DealerReturnReceiveOpenSelected1Async(DealerReturnID, bGetCustomerData, bGetSaleData, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveOpenSelected1Async(ByVal DealerReturnID As Integer, ByVal bGetCustomerData As Boolean, ByVal bGetSaleData As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy binding of this overload's own callback field.
            If (Me.DealerReturnReceiveOpenSelected1OperationCompleted Is Nothing) Then
                Me.DealerReturnReceiveOpenSelected1OperationCompleted = AddressOf Me.OnDealerReturnReceiveOpenSelected1OperationCompleted
            End If
            ' Uses the MessageName string, the same as the blocking call, so both resolve to the
            ' same operation description.
            Me.InvokeAsync("DealerReturnReceiveOpenSelected1", New Object() {DealerReturnID, bGetCustomerData, bGetSaleData, strDealerCode}, Me.DealerReturnReceiveOpenSelected1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the MessageName-distinguished overload.
        ''' </summary>
        Private Sub OnDealerReturnReceiveOpenSelected1OperationCompleted(ByVal arg As Object)
            ' An unsubscribed event drops the reply.
            If (Not (Me.DealerReturnReceiveOpenSelected1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnReceiveOpenSelected1Completed(Me, New DealerReturnReceiveOpenSelected1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturn(ByVal iDealerReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the return ID and the dealer code. The DataSet comes back at index 0.
            Dim results() As Object = Me.Invoke("ListDealerReturn", New Object() {iDealerReturnID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnAsync(ByVal iDealerReturnID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ListDealerReturnAsync(iDealerReturnID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnAsync(ByVal iDealerReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the return-list callback once.
            If (Me.ListDealerReturnOperationCompleted Is Nothing) Then
                Me.ListDealerReturnOperationCompleted = AddressOf Me.OnListDealerReturnOperationCompleted
            End If
            ' Background form of ListDealerReturn with the same argument order.
            Me.InvokeAsync("ListDealerReturn", New Object() {iDealerReturnID, strDealerCode}, Me.ListDealerReturnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for the return list.
        ''' </summary>
        Private Sub OnListDealerReturnOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached.
            If (Not (Me.ListDealerReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListDealerReturnCompleted(Me, New ListDealerReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnDetailStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnDetailStatus(ByVal strDealerCode As String) As System.Data.DataSet
            ' Like ListDealerReturnStatus, it takes only the dealer code and returns a DataSet.
            Dim results() As Object = Me.Invoke("ListDealerReturnDetailStatus", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnDetailStatusAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ListDealerReturnDetailStatusAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnDetailStatusAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The first call binds OnListDealerReturnDetailStatusOperationCompleted, and later
            ' calls reuse the same delegate.
            If (Me.ListDealerReturnDetailStatusOperationCompleted Is Nothing) Then
                Me.ListDealerReturnDetailStatusOperationCompleted = AddressOf Me.OnListDealerReturnDetailStatusOperationCompleted
            End If
            ' Starts the detail-status query. Its result arrives through the callback bound above.
            Me.InvokeAsync("ListDealerReturnDetailStatus", New Object() {strDealerCode}, Me.ListDealerReturnDetailStatusOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
