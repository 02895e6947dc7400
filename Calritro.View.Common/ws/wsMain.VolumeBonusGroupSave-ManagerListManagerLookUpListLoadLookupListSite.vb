' Calls remote SOAP operations for volume bonus groups, product categories, delivery methods,
' couriers and managers. Each operation has a blocking function and a pair of asynchronous
' starters that report back through an event. Every call hands its arguments, ending with
' strDealerCode, to the base SoapHttpClientProtocol. The base class writes them as a wrapped
' literal request in the namespace given by the method's attribute, then deserializes the reply.
' The async starters cache a completion callback in a per-operation field and pass it to
' InvokeAsync. The On...OperationCompleted handlers turn the untyped result into a typed event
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by the name string to read its SOAP attribute. It writes
            ' each array value as a child element named after the parameter in the same position,
            ' then blocks until the reply arrives and returns the reply values as an array. A
            ' server fault comes out of this line as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("VolumeBonusGroupSave", New Object() {dsChanges, VolumeBonusGroupID, strDealerCode})
            ' Element 0 holds the operation's return value. The server's changed DataSet arrives
            ' as a new deserialized object, so the caller must use this return value rather than
            ' expect dsChanges to be updated. If the reply carries no value, the result is
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, so a completion handler cannot tell two overlapping
            ' calls of this operation apart by their state.
            Me.VolumeBonusGroupSaveAsync(dsChanges, VolumeBonusGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call and then kept in the
            ' field, so later calls on this proxy reuse one callback.
            If (Me.VolumeBonusGroupSaveOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupSaveOperationCompleted = AddressOf Me.OnVolumeBonusGroupSaveOperationCompleted
            End If
            ' Returns at once while the base class runs the request in the background. The cached
            ' callback later receives an InvokeCompletedEventArgs carrying the results, any error,
            ' the cancelled flag and userState. The name string must equal the blocking method's
            ' name, because InvokeAsync reads that method's SOAP attribute to build the request.
            Me.InvokeAsync("VolumeBonusGroupSave", New Object() {dsChanges, VolumeBonusGroupID, strDealerCode}, Me.VolumeBonusGroupSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped callback into the typed VolumeBonusGroupSaveCompleted event. arg is
        ''' the InvokeCompletedEventArgs the base class supplies, which is what the cast below
        ''' relies on.
        ''' </summary>
        Private Sub OnVolumeBonusGroupSaveOperationCompleted(ByVal arg As Object)
            ' Not binds more loosely than Is, so this tests that the event's backing field is not
            ' Nothing. With no subscribers, the result is dropped and no event arguments are
            ' built.
            If (Not (Me.VolumeBonusGroupSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged. A subscriber must check them
                ' before using the result, because a failed or cancelled call has no usable reply.
                RaiseEvent VolumeBonusGroupSaveCompleted(Me, New VolumeBonusGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupProductCategorySearc" & _ 
            "h", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VolumeBonusGroupProductCategorySearch(ByVal NetworkID As Integer, ByVal ConnectionTypeIDs As String, ByVal BonusBandID As Integer, ByVal ServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal BusinessTypeIDs As String, ByVal bNewVolumeBonusGroup As Boolean, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The nine values go in exactly this order, because Invoke pairs array positions with
            ' this method's parameters by position. bPrepay is sent as an XML integer and
            ' bNewVolumeBonusGroup as an XML boolean, so changing either declared type changes
            ' what the server receives.
            Dim results() As Object = Me.Invoke("VolumeBonusGroupProductCategorySearch", New Object() {NetworkID, ConnectionTypeIDs, BonusBandID, ServiceProviderID, bPrepay, BusinessTypeIDs, bNewVolumeBonusGroup, VolumeBonusGroupID, strDealerCode})
            ' Same unwrapping as the other DataSet calls: the first reply element, or Nothing when
            ' the service returns no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupProductCategorySearchAsync(ByVal NetworkID As Integer, ByVal ConnectionTypeIDs As String, ByVal BonusBandID As Integer, ByVal ServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal BusinessTypeIDs As String, ByVal bNewVolumeBonusGroup As Boolean, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String)
            ' Forwards all nine values unchanged and in the same order, adding Nothing as
            ' userState.
            Me.VolumeBonusGroupProductCategorySearchAsync(NetworkID, ConnectionTypeIDs, BonusBandID, ServiceProviderID, bPrepay, BusinessTypeIDs, bNewVolumeBonusGroup, VolumeBonusGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VolumeBonusGroupProductCategorySearchAsync(ByVal NetworkID As Integer, ByVal ConnectionTypeIDs As String, ByVal BonusBandID As Integer, ByVal ServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal BusinessTypeIDs As String, ByVal bNewVolumeBonusGroup As Boolean, ByVal VolumeBonusGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires up this operation's completion callback only once per proxy instance.
            If (Me.VolumeBonusGroupProductCategorySearchOperationCompleted Is Nothing) Then
                Me.VolumeBonusGroupProductCategorySearchOperationCompleted = AddressOf Me.OnVolumeBonusGroupProductCategorySearchOperationCompleted
            End If
            ' ConnectionTypeIDs and BusinessTypeIDs travel as plain strings. Any list format
            ' inside them is read by the service, not by this proxy.
            Me.InvokeAsync("VolumeBonusGroupProductCategorySearch", New Object() {NetworkID, ConnectionTypeIDs, BonusBandID, ServiceProviderID, bPrepay, BusinessTypeIDs, bNewVolumeBonusGroup, VolumeBonusGroupID, strDealerCode}, Me.VolumeBonusGroupProductCategorySearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnVolumeBonusGroupProductCategorySearchOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the construction of event arguments when nobody has subscribed to
            ' VolumeBonusGroupProductCategorySearchCompleted.
            If (Not (Me.VolumeBonusGroupProductCategorySearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the same reply array the blocking call reads element 0
                ' from. It is handed whole to the typed event arguments.
                RaiseEvent VolumeBonusGroupProductCategorySearchCompleted(Me, New VolumeBonusGroupProductCategorySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryProductDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryProductDetails(ByVal DeliveryMethodID As Integer, ByVal SiteID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four values map by position onto DeliveryMethodID, SiteID, PriceTypeID and
            ' strDealerCode. Reordering the array without reordering the parameters would send
            ' each value under the wrong element name.
            Dim results() As Object = Me.Invoke("DeliveryProductDetails", New Object() {DeliveryMethodID, SiteID, PriceTypeID, strDealerCode})
            ' Returns the reply DataSet as is, or Nothing if the service sent none. A cast fails
            ' only if the reply element is some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeliveryProductDetailsAsync(ByVal DeliveryMethodID As Integer, ByVal SiteID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as userState and passes the four values through unchanged.
            Me.DeliveryProductDetailsAsync(DeliveryMethodID, SiteID, PriceTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeliveryProductDetailsAsync(ByVal DeliveryMethodID As Integer, ByVal SiteID As Integer, ByVal PriceTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DeliveryProductDetailsOperationCompleted Is Nothing) Then
                Me.DeliveryProductDetailsOperationCompleted = AddressOf Me.OnDeliveryProductDetailsOperationCompleted
            End If
            ' Uses the callback cached just above. The name string here and in the blocking call
            ' must stay identical for both paths to reach the same server operation.
            Me.InvokeAsync("DeliveryProductDetails", New Object() {DeliveryMethodID, SiteID, PriceTypeID, strDealerCode}, Me.DeliveryProductDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliveryProductDetailsOperationCompleted(ByVal arg As Object)
            ' The DeliveryProductDetails result is discarded when there is no subscriber, although
            ' the request has still been sent and answered.
            If (Not (Me.DeliveryProductDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds DeliveryProductDetailsCompletedEventArgs from the four parts of the base
                ' result, keeping userState so the subscriber can match the reply to its request.
                RaiseEvent DeliveryProductDetailsCompleted(Me, New DeliveryProductDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CourierLink", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CourierLink(ByVal DeliveryMethodID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Integer parameters are always written as XML integers. A value of 0 is sent as 0,
            ' not left out, so deciding what zero means is up to the service.
            Dim results() As Object = Me.Invoke("CourierLink", New Object() {DeliveryMethodID, ProductID, SupplierID, strDealerCode})
            ' First reply element cast to DataSet. A missing value gives Nothing, and a reply of
            ' another type raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CourierLinkAsync(ByVal DeliveryMethodID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as userState, leaving DeliveryMethodID, ProductID and SupplierID in the
            ' order the blocking call uses.
            Me.CourierLinkAsync(DeliveryMethodID, ProductID, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CourierLinkAsync(ByVal DeliveryMethodID As Integer, ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CourierLinkOperationCompleted Is Nothing) Then
                Me.CourierLinkOperationCompleted = AddressOf Me.OnCourierLinkOperationCompleted
            End If
            ' The string "CourierLink" is also the key InvokeAsync uses to find the metadata of
            ' the blocking method. Renaming one without the other breaks the async path.
            Me.InvokeAsync("CourierLink", New Object() {DeliveryMethodID, ProductID, SupplierID, strDealerCode}, Me.CourierLinkOperationCompleted, userState)
        End Sub
        
        Private Sub OnCourierLinkOperationCompleted(ByVal arg As Object)
            ' Nothing happens when CourierLinkCompleted has no handlers.
            If (Not (Me.CourierLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the base results array, so reading their result goes
                ' through the same element 0 that the blocking call returns.
                RaiseEvent CourierLinkCompleted(Me, New CourierLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryMethodsList(ByVal DeliveryMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends just two wrapped elements, DeliveryMethodID and strDealerCode, and blocks for
            ' the reply.
            Dim results() As Object = Me.Invoke("DeliveryMethodsList", New Object() {DeliveryMethodID, strDealerCode})
            ' Returns the deserialized DataSet, or Nothing if the reply has no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodsListAsync(ByVal DeliveryMethodID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as userState.
            Me.DeliveryMethodsListAsync(DeliveryMethodID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodsListAsync(ByVal DeliveryMethodID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DeliveryMethodsListOperationCompleted Is Nothing) Then
                Me.DeliveryMethodsListOperationCompleted = AddressOf Me.OnDeliveryMethodsListOperationCompleted
            End If
            ' Starts DeliveryMethodsList in the background. The reply is delivered only through
            ' the cached callback and the DeliveryMethodsListCompleted event, never as a return
            ' value.
            Me.InvokeAsync("DeliveryMethodsList", New Object() {DeliveryMethodID, strDealerCode}, Me.DeliveryMethodsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliveryMethodsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeliveryMethodsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the base result along with the
                ' results array.
                RaiseEvent DeliveryMethodsListCompleted(Me, New DeliveryMethodsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodWithLabelPrinterList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryMethodWithLabelPrinterList(ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' WorkStationID is sent between DeliveryMethodID and strDealerCode. The array order
            ' must match the parameter order for each element to carry the right value.
            Dim results() As Object = Me.Invoke("DeliveryMethodWithLabelPrinterList", New Object() {DeliveryMethodID, WorkStationID, strDealerCode})
            ' Unwraps the first reply element as a DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodWithLabelPrinterListAsync(ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.DeliveryMethodWithLabelPrinterListAsync(DeliveryMethodID, WorkStationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodWithLabelPrinterListAsync(ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DeliveryMethodWithLabelPrinterListOperationCompleted Is Nothing) Then
                Me.DeliveryMethodWithLabelPrinterListOperationCompleted = AddressOf Me.OnDeliveryMethodWithLabelPrinterListOperationCompleted
            End If
            ' The async form of DeliveryMethodWithLabelPrinterList, using the lazily cached
            ' callback above.
            Me.InvokeAsync("DeliveryMethodWithLabelPrinterList", New Object() {DeliveryMethodID, WorkStationID, strDealerCode}, Me.DeliveryMethodWithLabelPrinterListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliveryMethodWithLabelPrinterListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeliveryMethodWithLabelPrinterListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DeliveryMethodWithLabelPrinterListCompleted with the typed wrapper around
                ' the base results.
                RaiseEvent DeliveryMethodWithLabelPrinterListCompleted(Me, New DeliveryMethodWithLabelPrinterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodsListForSaleFullfiment" & _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryMethodsListForSaleFullfiment(ByVal DeliveryMethodID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name in the action URI, in this Invoke string and in the method name
            ' must all match the service exactly. Changing any one of them breaks either the
            ' metadata lookup or the server's dispatch.
            Dim results() As Object = Me.Invoke("DeliveryMethodsListForSaleFullfiment", New Object() {DeliveryMethodID, SupplierID, strDealerCode})
            ' Returns the reply DataSet, or Nothing if the service sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodsListForSaleFullfimentAsync(ByVal DeliveryMethodID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as userState for the DeliveryMethodsListForSaleFullfiment call.
            Me.DeliveryMethodsListForSaleFullfimentAsync(DeliveryMethodID, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodsListForSaleFullfimentAsync(ByVal DeliveryMethodID As Integer, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DeliveryMethodsListForSaleFullfimentOperationCompleted Is Nothing) Then
                Me.DeliveryMethodsListForSaleFullfimentOperationCompleted = AddressOf Me.OnDeliveryMethodsListForSaleFullfimentOperationCompleted
            End If
            ' Uses the same name string as the blocking method, because InvokeAsync reads that
            ' method's attribute.
            Me.InvokeAsync("DeliveryMethodsListForSaleFullfiment", New Object() {DeliveryMethodID, SupplierID, strDealerCode}, Me.DeliveryMethodsListForSaleFullfimentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliveryMethodsListForSaleFullfimentOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeliveryMethodsListForSaleFullfimentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base result through as
                ' DeliveryMethodsListForSaleFullfimentCompletedEventArgs.
                RaiseEvent DeliveryMethodsListForSaleFullfimentCompleted(Me, New DeliveryMethodsListForSaleFullfimentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryMethodsSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryMethodsSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' ds is serialized with its schema and data. The service's answer comes back as a
            ' separate DataSet, so callers must take the return value instead of expecting ds to
            ' change.
            Dim results() As Object = Me.Invoke("DeliveryMethodsSave", New Object() {ds, strDealerCode})
            ' Element 0 of the reply, cast to DataSet. It is Nothing if the service returns no
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodsSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState, so overlapping saves cannot be told apart in the
            ' completion event by state.
            Me.DeliveryMethodsSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeliveryMethodsSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DeliveryMethodsSaveOperationCompleted Is Nothing) Then
                Me.DeliveryMethodsSaveOperationCompleted = AddressOf Me.OnDeliveryMethodsSaveOperationCompleted
            End If
            ' The save runs in the background. Whether it succeeded shows only in the Error
            ' property of the completion event, not as an exception from this call.
            Me.InvokeAsync("DeliveryMethodsSave", New Object() {ds, strDealerCode}, Me.DeliveryMethodsSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliveryMethodsSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeliveryMethodsSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers of DeliveryMethodsSaveCompleted must check Error and Cancelled
                ' before trusting the returned DataSet.
                RaiseEvent DeliveryMethodsSaveCompleted(Me, New DeliveryMethodsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManagerList(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iEmployeeID, StockSiteID and strDealerCode are sent in this order as wrapped
            ' elements named after the parameters.
            Dim results() As Object = Me.Invoke("ManagerList", New Object() {iEmployeeID, StockSiteID, strDealerCode})
            ' Returns the manager DataSet from the reply, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ManagerListAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as userState.
            Me.ManagerListAsync(iEmployeeID, StockSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ManagerListAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ManagerListOperationCompleted Is Nothing) Then
                Me.ManagerListOperationCompleted = AddressOf Me.OnManagerListOperationCompleted
            End If
            ' Starts ManagerList in the background using the callback cached above.
            Me.InvokeAsync("ManagerList", New Object() {iEmployeeID, StockSiteID, strDealerCode}, Me.ManagerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnManagerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManagerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base results in ManagerListCompletedEventArgs for the event's
                ' subscribers.
                RaiseEvent ManagerListCompleted(Me, New ManagerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerListForEffectedStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManagerListForEffectedStatus(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal iCompanyDepartmentFunctionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Adds iCompanyDepartmentFunctionID as the third value. The positions must line up
            ' with the four declared parameters.
            Dim results() As Object = Me.Invoke("ManagerListForEffectedStatus", New Object() {iEmployeeID, StockSiteID, iCompanyDepartmentFunctionID, strDealerCode})
            ' First reply element cast to DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ManagerListForEffectedStatusAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal iCompanyDepartmentFunctionID As Integer, ByVal strDealerCode As String)
            ' Forwards the four values with Nothing as userState.
            Me.ManagerListForEffectedStatusAsync(iEmployeeID, StockSiteID, iCompanyDepartmentFunctionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ManagerListForEffectedStatusAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal iCompanyDepartmentFunctionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ManagerListForEffectedStatusOperationCompleted Is Nothing) Then
                Me.ManagerListForEffectedStatusOperationCompleted = AddressOf Me.OnManagerListForEffectedStatusOperationCompleted
            End If
            ' Async form of ManagerListForEffectedStatus. The name string doubles as the key to
            ' the blocking method's metadata.
            Me.InvokeAsync("ManagerListForEffectedStatus", New Object() {iEmployeeID, StockSiteID, iCompanyDepartmentFunctionID, strDealerCode}, Me.ManagerListForEffectedStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnManagerListForEffectedStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManagerListForEffectedStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the base result for ManagerListForEffectedStatusCompleted.
                RaiseEvent ManagerListForEffectedStatusCompleted(Me, New ManagerListForEffectedStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerLookUpList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManagerLookUpList(ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The declared Byte() return is marked base64Binary, so the text of the reply element
            ' is base64-decoded into the array. The proxy does not interpret the bytes.
            Dim results() As Object = Me.Invoke("ManagerLookUpList", New Object() {strDealerCode})
            ' Casts element 0 to a byte array. It is Nothing if the reply has no value.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ManagerLookUpListAsync(ByVal strDealerCode As String)
            ' strDealerCode is the only value sent. This overload adds Nothing as userState.
            Me.ManagerLookUpListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ManagerLookUpListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ManagerLookUpListOperationCompleted Is Nothing) Then
                Me.ManagerLookUpListOperationCompleted = AddressOf Me.OnManagerLookUpListOperationCompleted
            End If
            ' Sends the single strDealerCode element in the background. The decoded bytes reach
            ' subscribers through the cached callback.
            Me.InvokeAsync("ManagerLookUpList", New Object() {strDealerCode}, Me.ManagerLookUpListOperationCompleted, userState)
        End Sub
        
        Private Sub OnManagerLookUpListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManagerLookUpListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw results array, whose first element is the
                ' decoded Byte() array.
                RaiseEvent ManagerLookUpListCompleted(Me, New ManagerLookUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManagerListManagerLookUpListLoadLoo" & _ 
            "kupListSite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManagerListManagerLookUpListLoadLookupListSite(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strLoadLookupList() As String, ByVal strDealerCode As String) As Object()
            ' strLoadLookupList is serialized as a repeated sequence of string elements, placed
            ' between StockSiteID and strDealerCode to match the parameter order.
            Dim results() As Object = Me.Invoke("ManagerListManagerLookUpListLoadLookupListSite", New Object() {iEmployeeID, StockSiteID, strLoadLookupList, strDealerCode})
            ' The Object() return means each entry arrives as whatever type the reply's XML
            ' describes. Callers must cast each position themselves according to what the service
            ' places there.
            Return CType(results(0),Object())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ManagerListManagerLookUpListLoadLookupListSiteAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strLoadLookupList() As String, ByVal strDealerCode As String)
            ' Adds Nothing as userState and keeps the string array in its parameter position.
            Me.ManagerListManagerLookUpListLoadLookupListSiteAsync(iEmployeeID, StockSiteID, strLoadLookupList, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ManagerListManagerLookUpListLoadLookupListSiteAsync(ByVal iEmployeeID As Integer, ByVal StockSiteID As Integer, ByVal strLoadLookupList() As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' As in the other operations, the completion delegate is assigned only on the first
            ' async call of this operation.
            If (Me.ManagerListManagerLookUpListLoadLookupListSiteOperationCompleted Is Nothing) Then
                Me.ManagerListManagerLookUpListLoadLookupListSiteOperationCompleted = AddressOf Me.OnManagerListManagerLookUpListLoadLookupListSiteOperationCompleted
            End If
            ' Starts the combined request in the background. The result returns through the cached
            ' delegate, with userState passed along so the caller can match the reply to its
            ' request.
            Me.InvokeAsync("ManagerListManagerLookUpListLoadLookupListSite", New Object() {iEmployeeID, StockSiteID, strLoadLookupList, strDealerCode}, Me.ManagerListManagerLookUpListLoadLookupListSiteOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
