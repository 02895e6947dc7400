' Client-side SOAP calls to a wsMain web service for supplier product costs, product-supplier
' records and product price protection. Each operation has a blocking call, and all but
' ProductPriceProtectionSave also have an event-based asynchronous pair. A blocking method packs
' its arguments in declared order into an object array, hands it to the base protocol's Invoke
' under the operation's name, and casts the first returned element to DataSet or Boolean. An
' asynchronous method stores one completion delegate per operation on first use and starts
' InvokeAsync with it and a caller-supplied state; the matching private handler then raises a
' typed completion event. Every request ends with a dealer code string, and Option Strict Off lets
' the narrowing CType casts compile without explicit checks.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestSupplierProductCostList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LatestSupplierProductCostList(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this operation's SOAP metadata by the method-name string, so the string
            ' must stay equal to this method's own name. The array order must match the parameter
            ' order, because with the wrapped literal style each value becomes a child element of
            ' the request wrapper. Transport, HTTP and SOAP faults come back as exceptions thrown
            ' from this call, not as a result value.
            Dim results() As Object = Me.Invoke("LatestSupplierProductCostList", New Object() {iProductID, iSupplierID, strDealerCode})
            ' Element 0 holds the operation's return value. If the response carries no DataSet,
            ' the cast yields Nothing, so callers must check before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LatestSupplierProductCostListAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state, so a completion handler cannot tell this call
            ' apart from other calls started through this short overload.
            Me.LatestSupplierProductCostListAsync(iProductID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LatestSupplierProductCostListAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled on the first asynchronous call
            ' only. Later calls of this operation reuse the same callback instead of building a
            ' new one.
            If (Me.LatestSupplierProductCostListOperationCompleted Is Nothing) Then
                Me.LatestSupplierProductCostListOperationCompleted = AddressOf Me.OnLatestSupplierProductCostListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the cached delegate receives an
            ' InvokeCompletedEventArgs carrying the results, any error, the cancellation flag and
            ' this userState. A non-Nothing userState that is still tied to a pending call makes
            ' InvokeAsync throw, so concurrent calls need distinct state objects.
            Me.InvokeAsync("LatestSupplierProductCostList", New Object() {iProductID, iSupplierID, strDealerCode}, Me.LatestSupplierProductCostListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call of this operation and bridges the untyped
        ''' framework callback to the public completion event.
        ''' </summary>
        Private Sub OnLatestSupplierProductCostListOperationCompleted(ByVal arg As Object)
            ' LatestSupplierProductCostListCompletedEvent is the hidden backing field Visual Basic
            ' creates for the LatestSupplierProductCostListCompleted event. It is Nothing while no
            ' handler is attached, and then the result and any error of the finished call are
            ' dropped without notice.
            If (Not (Me.LatestSupplierProductCostListCompletedEvent) Is Nothing) Then
                ' The callback argument arrives typed as Object, so it is cast back to the
                ' completion data that InvokeAsync produced.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is forwarded rather than a cast value, so reading the
                ' DataSet is left to the event argument type. A failed or cancelled call still
                ' raises the event, carrying its Error or Cancelled flag.
                RaiseEvent LatestSupplierProductCostListCompleted(Me, New LatestSupplierProductCostListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCostList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as the latest-cost lookup, but the second value is a country ID
            ' instead of a supplier ID. Both are plain Integers, so swapping them would still
            ' compile and send a valid request, only for the wrong key.
            Dim results() As Object = Me.Invoke("ProductSupplierCostList", New Object() {iProductID, iCountryID, strDealerCode})
            ' A missing DataSet in the response becomes Nothing here rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String)
            ' User state is Nothing, so results of overlapping calls made through this overload
            ' are indistinguishable in the handler.
            Me.ProductSupplierCostListAsync(iProductID, iCountryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once per client instance and kept for every later call of
            ' this operation.
            If (Me.ProductSupplierCostListOperationCompleted Is Nothing) Then
                Me.ProductSupplierCostListOperationCompleted = AddressOf Me.OnProductSupplierCostListOperationCompleted
            End If
            ' Argument order here must match the blocking ProductSupplierCostList call: product,
            ' country, dealer code.
            Me.InvokeAsync("ProductSupplierCostList", New Object() {iProductID, iCountryID, strDealerCode}, Me.ProductSupplierCostListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierCostListOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to ProductSupplierCostListCompleted, the completed call is
            ' ignored, including any error it carried.
            If (Not (Me.ProductSupplierCostListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight through from the
                ' framework's completion data to the typed arguments.
                RaiseEvent ProductSupplierCostListCompleted(Me, New ProductSupplierCostListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostListForSetUp", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCostListForSetUp(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' bIsFuture and iCheckExistance are Integers despite their names, so the wire carries
            ' numbers, not XML booleans, and callers pass numeric flags. dtEffectiveDate is sent
            ' as an XML date-time value. Six values are sent, and their array order must match the
            ' parameter list exactly.
            Dim results() As Object = Me.Invoke("ProductSupplierCostListForSetUp", New Object() {iProductID, iSupplierID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode})
            ' Element 0 is cast to DataSet. An absent result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostListForSetUpAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String)
            ' Forwards all six setup arguments unchanged and adds Nothing as user state.
            Me.ProductSupplierCostListForSetUpAsync(iProductID, iSupplierID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostListForSetUpAsync(ByVal iProductID As Integer, ByVal iSupplierID As Integer, ByVal dtEffectiveDate As Date, ByVal bIsFuture As Integer, ByVal iCheckExistance As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached delegate for this operation is created on the first asynchronous call
            ' only.
            If (Me.ProductSupplierCostListForSetUpOperationCompleted Is Nothing) Then
                Me.ProductSupplierCostListForSetUpOperationCompleted = AddressOf Me.OnProductSupplierCostListForSetUpOperationCompleted
            End If
            ' The array must list the same six values in the same order as the blocking version,
            ' or the service receives mismatched fields.
            Me.InvokeAsync("ProductSupplierCostListForSetUp", New Object() {iProductID, iSupplierID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode}, Me.ProductSupplierCostListForSetUpOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierCostListForSetUpOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to ProductSupplierCostListForSetUpCompleted, the outcome
            ' of the call is lost.
            If (Not (Me.ProductSupplierCostListForSetUpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSupplierCostListForSetUpCompleted(Me, New ProductSupplierCostListForSetUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveProductSupplier(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is written into the request with its schema and a diffgram, so row
            ' states such as Added, Modified and Deleted reach the service along with the values.
            ' A large DataSet makes a correspondingly large SOAP message.
            Dim results() As Object = Me.Invoke("SaveProductSupplier", New Object() {dsChanges, strDealerCode})
            ' This save returns a DataSet rather than a flag, so callers read the service's
            ' returned rows instead of testing success.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveProductSupplierAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Same payload as the blocking save, with Nothing as user state.
            Me.SaveProductSupplierAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveProductSupplierAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built once and reused for later saves through this client
            ' instance.
            If (Me.SaveProductSupplierOperationCompleted Is Nothing) Then
                Me.SaveProductSupplierOperationCompleted = AddressOf Me.OnSaveProductSupplierOperationCompleted
            End If
            ' The DataSet reference is captured in the argument array when the call starts, so
            ' changing it before the call finishes can affect what is sent.
            Me.InvokeAsync("SaveProductSupplier", New Object() {dsChanges, strDealerCode}, Me.SaveProductSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveProductSupplierOperationCompleted(ByVal arg As Object)
            ' Save results with no SaveProductSupplierCompleted handler attached are discarded,
            ' errors included.
            If (Not (Me.SaveProductSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveProductSupplierCompleted(Me, New SaveProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCostSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Same request shape as SaveProductSupplier, but the service answers with a Boolean.
            Dim results() As Object = Me.Invoke("ProductSupplierCostSave", New Object() {dsChanges, strDealerCode})
            ' CType of Nothing to Boolean gives False. An empty result element therefore reads as
            ' False, the same value as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts the cost save without user state, so overlapping saves made this way cannot
            ' be matched to their results.
            Me.ProductSupplierCostSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is filled on first use and shared by all later asynchronous cost
            ' saves.
            If (Me.ProductSupplierCostSaveOperationCompleted Is Nothing) Then
                Me.ProductSupplierCostSaveOperationCompleted = AddressOf Me.OnProductSupplierCostSaveOperationCompleted
            End If
            ' Arguments match the blocking ProductSupplierCostSave in order: changes DataSet, then
            ' dealer code.
            Me.InvokeAsync("ProductSupplierCostSave", New Object() {dsChanges, strDealerCode}, Me.ProductSupplierCostSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierCostSaveOperationCompleted(ByVal arg As Object)
            ' With no ProductSupplierCostSaveCompleted handler attached, the Boolean outcome and
            ' any fault are not reported anywhere.
            If (Not (Me.ProductSupplierCostSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSupplierCostSaveCompleted(Me, New ProductSupplierCostSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostSaveBySyncronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierCostSaveBySyncronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Same inputs as ProductSupplierCostSave but a different SOAP action and operation
            ' name. The strings here and in the attribute must stay in step with the method name.
            Dim results() As Object = Me.Invoke("ProductSupplierCostSaveBySyncronizing", New Object() {dsChanges, strDealerCode})
            ' As with the other Boolean saves, a missing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostSaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Nothing is forwarded as user state, so the handler cannot distinguish concurrent
            ' calls started here.
            Me.ProductSupplierCostSaveBySyncronizingAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierCostSaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily and cached for all later asynchronous calls of this
            ' operation.
            If (Me.ProductSupplierCostSaveBySyncronizingOperationCompleted Is Nothing) Then
                Me.ProductSupplierCostSaveBySyncronizingOperationCompleted = AddressOf Me.OnProductSupplierCostSaveBySyncronizingOperationCompleted
            End If
            ' The operation name string passed to InvokeAsync must be the method name Invoke would
            ' use, ProductSupplierCostSaveBySyncronizing, spelled as it stands.
            Me.InvokeAsync("ProductSupplierCostSaveBySyncronizing", New Object() {dsChanges, strDealerCode}, Me.ProductSupplierCostSaveBySyncronizingOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierCostSaveBySyncronizingOperationCompleted(ByVal arg As Object)
            ' The result is dropped when no ProductSupplierCostSaveBySyncronizingCompleted handler
            ' is attached.
            If (Not (Me.ProductSupplierCostSaveBySyncronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSupplierCostSaveBySyncronizingCompleted(Me, New ProductSupplierCostSaveBySyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierSave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As Boolean
            ' Four values are sent: the changes, the new-supplier flag as an XML boolean, the
            ' supplier ID and the dealer code. Their array order must match the parameter order.
            Dim results() As Object = Me.Invoke("ProductSupplierSave", New Object() {dsChanges, bNewSupplier, iSupplierID, strDealerCode})
            ' An absent Boolean result converts to False, which callers cannot tell apart from a
            ' refused save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Passes the flag and supplier ID through unchanged and adds Nothing as user state.
            Me.ProductSupplierSaveAsync(dsChanges, bNewSupplier, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built once and kept on the client for later supplier
            ' saves.
            If (Me.ProductSupplierSaveOperationCompleted Is Nothing) Then
                Me.ProductSupplierSaveOperationCompleted = AddressOf Me.OnProductSupplierSaveOperationCompleted
            End If
            ' The argument array mirrors the blocking ProductSupplierSave order, so the two paths
            ' send identical requests.
            Me.InvokeAsync("ProductSupplierSave", New Object() {dsChanges, bNewSupplier, iSupplierID, strDealerCode}, Me.ProductSupplierSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierSaveOperationCompleted(ByVal arg As Object)
            ' If no ProductSupplierSaveCompleted handler is attached, the outcome of the
            ' asynchronous save goes unreported.
            If (Not (Me.ProductSupplierSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSupplierSaveCompleted(Me, New ProductSupplierSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionListForID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceProtectionListForID(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The lookup is keyed by a single product-supplier ID rather than by separate product
            ' and supplier IDs.
            Dim results() As Object = Me.Invoke("ProductPriceProtectionListForID", New Object() {iProductSupplierID, strDealerCode})
            ' Nothing is returned when the response holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String)
            ' Starts the lookup with Nothing as user state.
            Me.ProductPriceProtectionListForIDAsync(iProductSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionListForIDAsync(ByVal iProductSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached delegate for this lookup is set on first use only.
            If (Me.ProductPriceProtectionListForIDOperationCompleted Is Nothing) Then
                Me.ProductPriceProtectionListForIDOperationCompleted = AddressOf Me.OnProductPriceProtectionListForIDOperationCompleted
            End If
            ' Argument order is ID, then dealer code, as in the blocking form.
            Me.InvokeAsync("ProductPriceProtectionListForID", New Object() {iProductSupplierID, strDealerCode}, Me.ProductPriceProtectionListForIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceProtectionListForIDOperationCompleted(ByVal arg As Object)
            ' Without a ProductPriceProtectionListForIDCompleted handler, the fetched DataSet is
            ' discarded.
            If (Not (Me.ProductPriceProtectionListForIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceProtectionListForIDCompleted(Me, New ProductPriceProtectionListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceProtectionList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Uses the same product and country key shape as ProductSupplierCostList but calls a
            ' different operation. The two can be confused only by name, since their signatures
            ' are identical.
            Dim results() As Object = Me.Invoke("ProductPriceProtectionList", New Object() {iProductID, iCountryID, strDealerCode})
            ' An empty response yields Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String)
            ' User state is Nothing here.
            Me.ProductPriceProtectionListAsync(iProductID, iCountryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and reused by later asynchronous calls of this list
            ' operation.
            If (Me.ProductPriceProtectionListOperationCompleted Is Nothing) Then
                Me.ProductPriceProtectionListOperationCompleted = AddressOf Me.OnProductPriceProtectionListOperationCompleted
            End If
            ' Array order is product, country, dealer code, matching the blocking call.
            Me.InvokeAsync("ProductPriceProtectionList", New Object() {iProductID, iCountryID, strDealerCode}, Me.ProductPriceProtectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceProtectionListOperationCompleted(ByVal arg As Object)
            ' The list result is lost when no ProductPriceProtectionListCompleted handler is
            ' attached.
            If (Not (Me.ProductPriceProtectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceProtectionListCompleted(Me, New ProductPriceProtectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionSetupSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceProtectionSetupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' This save sends a changes DataSet and, unlike the Boolean saves, receives a DataSet
            ' back.
            Dim results() As Object = Me.Invoke("ProductPriceProtectionSetupSave", New Object() {dsChanges, strDealerCode})
            ' Callers get Nothing if the service returns no DataSet, so a Nothing result is not in
            ' itself a sign of success.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionSetupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards to the full overload with Nothing as user state.
            Me.ProductPriceProtectionSetupSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionSetupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is cached on first use for all later setup saves through this instance.
            If (Me.ProductPriceProtectionSetupSaveOperationCompleted Is Nothing) Then
                Me.ProductPriceProtectionSetupSaveOperationCompleted = AddressOf Me.OnProductPriceProtectionSetupSaveOperationCompleted
            End If
            ' Argument order matches the blocking ProductPriceProtectionSetupSave.
            Me.InvokeAsync("ProductPriceProtectionSetupSave", New Object() {dsChanges, strDealerCode}, Me.ProductPriceProtectionSetupSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceProtectionSetupSaveOperationCompleted(ByVal arg As Object)
            ' If no ProductPriceProtectionSetupSaveCompleted handler is attached, the returned
            ' DataSet and any error are ignored.
            If (Not (Me.ProductPriceProtectionSetupSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductPriceProtectionSetupSaveCompleted(Me, New ProductPriceProtectionSetupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductPriceProtection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductPriceProtection(ByVal supplierID As Integer, ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' In the wrapped literal style, parameter names become request element names. Renaming
            ' supplierID, ProductID or CountryID here would change the message the service
            ' receives, and the order must stay supplier, product, country.
            Dim results() As Object = Me.Invoke("ListProductPriceProtection", New Object() {supplierID, ProductID, CountryID, strDealerCode})
            ' A response without a DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListProductPriceProtectionAsync(ByVal supplierID As Integer, ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            ' Starts the list call with Nothing as user state.
            Me.ListProductPriceProtectionAsync(supplierID, ProductID, CountryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListProductPriceProtectionAsync(ByVal supplierID As Integer, ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built once per client instance.
            If (Me.ListProductPriceProtectionOperationCompleted Is Nothing) Then
                Me.ListProductPriceProtectionOperationCompleted = AddressOf Me.OnListProductPriceProtectionOperationCompleted
            End If
            ' The same four values go out in the same order as the blocking
            ' ListProductPriceProtection.
            Me.InvokeAsync("ListProductPriceProtection", New Object() {supplierID, ProductID, CountryID, strDealerCode}, Me.ListProductPriceProtectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnListProductPriceProtectionOperationCompleted(ByVal arg As Object)
            ' With no ListProductPriceProtectionCompleted handler attached, the result of the call
            ' is dropped.
            If (Not (Me.ListProductPriceProtectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListProductPriceProtectionCompleted(Me, New ListProductPriceProtectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductPriceProtection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveProductPriceProtection(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Sends the changes DataSet with its row states, and the service answers with a
            ' Boolean.
            Dim results() As Object = Me.Invoke("SaveProductPriceProtection", New Object() {dsChanges, strDealerCode})
            ' A missing result becomes False through the CType conversion of Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveProductPriceProtectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Nothing is forwarded as user state.
            Me.SaveProductPriceProtectionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveProductPriceProtectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached after the first asynchronous save.
            If (Me.SaveProductPriceProtectionOperationCompleted Is Nothing) Then
                Me.SaveProductPriceProtectionOperationCompleted = AddressOf Me.OnSaveProductPriceProtectionOperationCompleted
            End If
            ' Argument order matches the blocking SaveProductPriceProtection.
            Me.InvokeAsync("SaveProductPriceProtection", New Object() {dsChanges, strDealerCode}, Me.SaveProductPriceProtectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveProductPriceProtectionOperationCompleted(ByVal arg As Object)
            ' Outcomes of saves with no SaveProductPriceProtectionCompleted handler attached are
            ' not surfaced.
            If (Not (Me.SaveProductPriceProtectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveProductPriceProtectionCompleted(Me, New SaveProductPriceProtectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceProtectionSave(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As Boolean
            ' This operation is reached only through this blocking call, and there is no
            ' asynchronous pair here. The new-supplier flag travels as an XML boolean between the
            ' DataSet and the dealer code, and the array order must match the parameters.
            Dim results() As Object = Me.Invoke("ProductPriceProtectionSave", New Object() {dsChanges, bNewSupplier, strDealerCode})
            ' As with the other Boolean operations, an empty response reads as False.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
