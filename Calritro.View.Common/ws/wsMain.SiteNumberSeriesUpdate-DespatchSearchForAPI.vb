' Client-side SOAP calls for site number series updates, reference allocation, and despatch lists,
' lookups and searches of the wsMain service, all built on the Invoke and InvokeAsync plumbing of
' SoapHttpClientProtocol. Every synchronous method packs its arguments into an Object array in
' declared parameter order, passes it to Invoke under the name that selects the method's SOAP
' metadata, and casts element zero of the reply to its return type. Each asynchronous pair funnels
' into one overload, which lazily caches a SendOrPostCallback field and starts InvokeAsync.
' Control later returns through a private handler that wraps the framework's
' InvokeCompletedEventArgs in an operation-specific args object and raises the matching Completed
' event, but only when a handler is attached.
Namespace ws
Partial Public Class wsMain
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion delegate for SiteNumberSeriesUpdateAsync. It stays Nothing until the first
    ''' asynchronous call, and every later call on this instance then reuses it; the callback fields
    ''' below follow the same lazy rule.
    ''' </summary>
    Private SiteNumberSeriesUpdateOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Routes a finished asynchronous GetNextReference call back to
    ''' OnGetNextReferenceOperationCompleted.
    ''' </summary>
    Private GetNextReferenceOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Routes a finished RptDespatchListAsync call back to its private completion handler.
    ''' </summary>
    Private RptDespatchListOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Routes a finished DespatchListAsync call back to OnDespatchListOperationCompleted.
    ''' </summary>
    Private DespatchListOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Callback for DespatchLookupListAsync, bound on its first use.
    ''' </summary>
    Private DespatchLookupListOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Callback for SupplierDespatchLookupListAsync, bound on its first use.
    ''' </summary>
    Private SupplierDespatchLookupListOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Callback for DespatchSearchWithEmployeeAsync, bound on its first use.
    ''' </summary>
    Private DespatchSearchWithEmployeeOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Callback for the thirteen-argument DespatchSearch overload's asynchronous form.
    ''' </summary>
    Private DespatchSearchOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Callback for the DespatchID overload of DespatchSearch. It is named after the
    ''' DespatchSearch1 message name rather than the VB method name, matching DespatchSearch1Async.
    ''' </summary>
    Private DespatchSearch1OperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Completion handler with the same shape as the others below. The argument is typed Object
    ''' because SendOrPostCallback carries Object, and it holds the InvokeCompletedEventArgs built
    ''' by InvokeAsync.
    ''' </summary>
    Private Sub OnUpfrontSubsidyClaimReportUpdateOperationCompleted(ByVal arg As Object)
        ' UpfrontSubsidyClaimReportUpdateCompletedEvent is the hidden backing field VB creates for
        ' the event. It is Nothing while no handler is attached, and then the outcome, including
        ' any Error, is dropped without notice.
        If (Not (Me.UpfrontSubsidyClaimReportUpdateCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing this exact type to the callback; any other
            ' argument would throw InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler sees a
            ' failed or cancelled call through the same event as a successful one.
            RaiseEvent UpfrontSubsidyClaimReportUpdateCompleted(Me, New UpfrontSubsidyClaimReportUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' With Literal use and Wrapped style, the four arguments become child elements of a
    ''' SiteNumberSeriesUpdate element in the request namespace, and the first URI is sent as the
    ''' SOAPAction. The call blocks until a reply arrives or Timeout elapses, and a SOAP fault
    ''' surfaces as a SoapException.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteNumberSeriesUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function SiteNumberSeriesUpdate(ByVal WorkstationID As Integer, ByVal WorkstationReference As String, ByVal SiteID As Integer, ByVal strDealerCode As String) As Object
        ' Invoke matches array entries to parameters by position, so this order must follow the
        ' declared list. WorkstationID comes before SiteID here, the reverse of GetNextReference;
        ' both are Integer, so a swap would still compile but send wrong values.
        Dim results() As Object = Me.Invoke("SiteNumberSeriesUpdate", New Object() {WorkstationID, WorkstationReference, SiteID, strDealerCode})
        ' The reply is returned as Object with no conversion, so callers must inspect what the
        ' deserializer produced; a Nothing result passes straight through.
        Return CType(results(0), Object)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState. Several such calls may be outstanding at once, but none of them
    ''' can be singled out later through CancelAsync.
    ''' </summary>
    Public Overloads Sub SiteNumberSeriesUpdateAsync(ByVal WorkstationID As Integer, ByVal WorkstationReference As String, ByVal SiteID As Integer, ByVal strDealerCode As String)
        Me.SiteNumberSeriesUpdateAsync(WorkstationID, WorkstationReference, SiteID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' A non-Nothing userState comes back as UserState in the completion event args and identifies
    ''' this call for CancelAsync. It must not equal the state of another call still outstanding on
    ''' this instance.
    ''' </summary>
    Public Overloads Sub SiteNumberSeriesUpdateAsync(ByVal WorkstationID As Integer, ByVal WorkstationReference As String, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        ' The delegate is bound once and then reused, so repeated calls neither allocate a new
        ' delegate nor rebind the field.
        If (Me.SiteNumberSeriesUpdateOperationCompleted Is Nothing) Then
            Me.SiteNumberSeriesUpdateOperationCompleted = AddressOf Me.OnSiteNumberSeriesUpdateOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback runs later through the SynchronizationContext
        ' current at this call, so when the call starts on a UI thread the Completed event is
        ' raised on that thread.
        Me.InvokeAsync("SiteNumberSeriesUpdate", New Object() {WorkstationID, WorkstationReference, SiteID, strDealerCode}, Me.SiteNumberSeriesUpdateOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once per asynchronous call, whether that call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnSiteNumberSeriesUpdateOperationCompleted(ByVal arg As Object)
        If (Not (Me.SiteNumberSeriesUpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results array in SiteNumberSeriesUpdateCompletedEventArgs, so handlers
            ' receive a type tied to this operation.
            RaiseEvent SiteNumberSeriesUpdateCompleted(Me, New SiteNumberSeriesUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The string reply is read from the wrapped response element in the response namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNextReference", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function GetNextReference(ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As String
        ' Order is SiteID, WorkstationID, ObjectTypeID, strDealerCode; keep it in step with the
        ' parameter list above.
        Dim results() As Object = Me.Invoke("GetNextReference", New Object() {SiteID, WorkstationID, ObjectTypeID, strDealerCode})
        ' CType turns a Nothing reply into a Nothing String instead of throwing, so callers that
        ' use the reference have to handle that case.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Convenience form without a state token; it forwards to the full overload with Nothing.
    ''' </summary>
    Public Overloads Sub GetNextReferenceAsync(ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String)
        Me.GetNextReferenceAsync(SiteID, WorkstationID, ObjectTypeID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Same argument order as the synchronous GetNextReference. The string result comes back only
    ''' through GetNextReferenceCompleted.
    ''' </summary>
    Public Overloads Sub GetNextReferenceAsync(ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.GetNextReferenceOperationCompleted Is Nothing) Then
            Me.GetNextReferenceOperationCompleted = AddressOf Me.OnGetNextReferenceOperationCompleted
        End If
        ' The call name must match the synchronous method name so that InvokeAsync finds the same
        ' SOAP metadata.
        Me.InvokeAsync("GetNextReference", New Object() {SiteID, WorkstationID, ObjectTypeID, strDealerCode}, Me.GetNextReferenceOperationCompleted, userState)
    End Sub

    Private Sub OnGetNextReferenceOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetNextReferenceCompleted, the allocated reference is lost.
        If (Not (Me.GetNextReferenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNextReferenceCompleted(Me, New GetNextReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes only a DespatchID and dealer code and returns a DataSet deserialized from the response
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RptDespatchList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function RptDespatchList(ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' Two entries, DespatchID then strDealerCode, in declared order.
        Dim results() As Object = Me.Invoke("RptDespatchList", New Object() {DespatchID, strDealerCode})
        ' The DataSet is rebuilt from the reply XML on each call. A Nothing reply gives Nothing
        ' rather than an empty DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub RptDespatchListAsync(ByVal DespatchID As Integer, ByVal strDealerCode As String)
        ' Forwards with a Nothing state token.
        Me.RptDespatchListAsync(DespatchID, strDealerCode, Nothing)
    End Sub

    Public Overloads Sub RptDespatchListAsync(ByVal DespatchID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.RptDespatchListOperationCompleted Is Nothing) Then
            Me.RptDespatchListOperationCompleted = AddressOf Me.OnRptDespatchListOperationCompleted
        End If
        ' The array mirrors the synchronous call exactly; both forms must change together if the
        ' service signature changes.
        Me.InvokeAsync("RptDespatchList", New Object() {DespatchID, strDealerCode}, Me.RptDespatchListOperationCompleted, userState)
    End Sub

    Private Sub OnRptDespatchListOperationCompleted(ByVal arg As Object)
        If (Not (Me.RptDespatchListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers reach the report DataSet only through RptDespatchListCompletedEventArgs.
            RaiseEvent RptDespatchListCompleted(Me, New RptDespatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Four arguments, with strDealerCode last as in most operations here; the DataSet reply is
    ''' read from the wrapped response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function DespatchList(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' DespatchID, DespatchDetailID, TypeOfDespatch, then strDealerCode. The first three are
        ' all Integer, so the compiler cannot catch a misordering.
        Dim results() As Object = Me.Invoke("DespatchList", New Object() {DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub DespatchListAsync(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
        Me.DespatchListAsync(DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Same four arguments as DespatchList plus the optional state token described on
    ''' SiteNumberSeriesUpdateAsync.
    ''' </summary>
    Public Overloads Sub DespatchListAsync(ByVal DespatchID As Integer, ByVal DespatchDetailID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.DespatchListOperationCompleted Is Nothing) Then
            Me.DespatchListOperationCompleted = AddressOf Me.OnDespatchListOperationCompleted
        End If
        Me.InvokeAsync("DespatchList", New Object() {DespatchID, DespatchDetailID, TypeOfDespatch, strDealerCode}, Me.DespatchListOperationCompleted, userState)
    End Sub

    Private Sub OnDespatchListOperationCompleted(ByVal arg As Object)
        If (Not (Me.DespatchListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled must be checked by the handler, because this method raises the
            ' event in every case where a subscriber exists.
            RaiseEvent DespatchListCompleted(Me, New DespatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The dealer code is the only input, so the whole lookup set for that dealer comes back in one
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function DespatchLookupList(ByVal strDealerCode As String) As System.Data.DataSet
        ' A one-element array; Invoke still expects an array even for a single parameter.
        Dim results() As Object = Me.Invoke("DespatchLookupList", New Object() {strDealerCode})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub DespatchLookupListAsync(ByVal strDealerCode As String)
        Me.DespatchLookupListAsync(strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' The state token is optional, but if given it must be distinct from those of other calls
    ''' still running.
    ''' </summary>
    Public Overloads Sub DespatchLookupListAsync(ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.DespatchLookupListOperationCompleted Is Nothing) Then
            Me.DespatchLookupListOperationCompleted = AddressOf Me.OnDespatchLookupListOperationCompleted
        End If
        Me.InvokeAsync("DespatchLookupList", New Object() {strDealerCode}, Me.DespatchLookupListOperationCompleted, userState)
    End Sub

    Private Sub OnDespatchLookupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.DespatchLookupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The lookup DataSet reaches handlers only through this event.
            RaiseEvent DespatchLookupListCompleted(Me, New DespatchLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The SoapHeader attribute sends the value of the member named cCalritroAuthenticationValue
    ''' with this request. That value is read when the call is made, so it has to be set beforehand;
    ''' when it is Nothing, no header is sent. No other operation here carries this header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"), System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierDespatchLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function SupplierDespatchLookupList(ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The reply element is declared base64Binary, so the serializer decodes it into the Byte
        ' array returned below; reading those bytes is left to the caller.
        Dim results() As Object = Me.Invoke("SupplierDespatchLookupList", New Object() {strDealerCode})
        ' A Nothing reply yields a Nothing array, not a zero-length one.
        Return CType(results(0), Byte())
    End Function

    Public Overloads Sub SupplierDespatchLookupListAsync(ByVal strDealerCode As String)
        Me.SupplierDespatchLookupListAsync(strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' The asynchronous form goes through the same SOAP metadata as the synchronous method,
    ''' including its SoapHeader attribute.
    ''' </summary>
    Public Overloads Sub SupplierDespatchLookupListAsync(ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.SupplierDespatchLookupListOperationCompleted Is Nothing) Then
            Me.SupplierDespatchLookupListOperationCompleted = AddressOf Me.OnSupplierDespatchLookupListOperationCompleted
        End If
        Me.InvokeAsync("SupplierDespatchLookupList", New Object() {strDealerCode}, Me.SupplierDespatchLookupListOperationCompleted, userState)
    End Sub

    Private Sub OnSupplierDespatchLookupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.SupplierDespatchLookupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The decoded bytes travel inside SupplierDespatchLookupListCompletedEventArgs.
            RaiseEvent SupplierDespatchLookupListCompleted(Me, New SupplierDespatchLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Fifteen filters. Strings, Integers and both Dates are all sent on every call; Date and
    ''' Integer cannot be left empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchWithEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function DespatchSearchWithEmployee(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal CustomerDealerName As String) As System.Data.DataSet
        ' EmployeeId sits at index 12, strDealerCode at 13 and CustomerDealerName at 14, so here
        ' the dealer code is not the last argument. Inserting a filter means renumbering both this
        ' array and the one in the asynchronous overload.
        Dim results() As Object = Me.Invoke("DespatchSearchWithEmployee", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, EmployeeId, strDealerCode, CustomerDealerName})
        ' A Nothing reply gives Nothing rather than an empty DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub DespatchSearchWithEmployeeAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal CustomerDealerName As String)
        ' Forwards all fifteen filters unchanged, plus Nothing for userState.
        Me.DespatchSearchWithEmployeeAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, EmployeeId, strDealerCode, CustomerDealerName, Nothing)
    End Sub

    Public Overloads Sub DespatchSearchWithEmployeeAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal EmployeeId As Integer, ByVal strDealerCode As String, ByVal CustomerDealerName As String, ByVal userState As Object)
        If (Me.DespatchSearchWithEmployeeOperationCompleted Is Nothing) Then
            Me.DespatchSearchWithEmployeeOperationCompleted = AddressOf Me.OnDespatchSearchWithEmployeeOperationCompleted
        End If
        ' Same fifteen entries in the same order as the synchronous call.
        Me.InvokeAsync("DespatchSearchWithEmployee", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, EmployeeId, strDealerCode, CustomerDealerName}, Me.DespatchSearchWithEmployeeOperationCompleted, userState)
    End Sub

    Private Sub OnDespatchSearchWithEmployeeOperationCompleted(ByVal arg As Object)
        If (Not (Me.DespatchSearchWithEmployeeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Search results reach handlers only through
            ' DespatchSearchWithEmployeeCompletedEventArgs.
            RaiseEvent DespatchSearchWithEmployeeCompleted(Me, New DespatchSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Thirteen-argument overload. With no MessageName, Invoke finds it under the VB name
    ''' DespatchSearch. The other overload shares that VB name, so it needs a distinct message name
    ''' to be told apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function DespatchSearch(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal strDealerCode As String) As System.Data.DataSet
        ' Thirteen entries ending in strDealerCode. Compared with the DespatchID overload, only
        ' DespatchID is missing before the dealer code.
        Dim results() As Object = Me.Invoke("DespatchSearch", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, strDealerCode})
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub DespatchSearchAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal strDealerCode As String)
        ' Forwards with a Nothing state token.
        Me.DespatchSearchAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, strDealerCode, Nothing)
    End Sub

    Public Overloads Sub DespatchSearchAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.DespatchSearchOperationCompleted Is Nothing) Then
            Me.DespatchSearchOperationCompleted = AddressOf Me.OnDespatchSearchOperationCompleted
        End If
        ' The name DespatchSearch here selects this overload's metadata, not the DespatchID one.
        Me.InvokeAsync("DespatchSearch", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, strDealerCode}, Me.DespatchSearchOperationCompleted, userState)
    End Sub

    Private Sub OnDespatchSearchOperationCompleted(ByVal arg As Object)
        If (Not (Me.DespatchSearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only for calls started through DespatchSearchAsync.
            RaiseEvent DespatchSearchCompleted(Me, New DespatchSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' MessageName DespatchSearch1 is the key Invoke uses to find this overload. On the wire, the
    ''' action, the request element and the response element all use the DespatchSearchByDespatchID
    ''' names, and the return attribute reads the result from DespatchSearchByDespatchIDResult.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="DespatchSearch1"), System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByDespatchID", RequestElementName:="DespatchSearchByDespatchID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DespatchSearchByDespatchIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function DespatchSearch(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DespatchSearchByDespatchIDResult")> System.Data.DataSet
        ' Example: DespatchID = 42 with dealer code D1 gives fourteen entries, 42 at index 12 and
        ' D1 at 13. The name passed must be DespatchSearch1, matching MessageName rather than the
        ' VB name.
        Dim results() As Object = Me.Invoke("DespatchSearch1", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Named DespatchSearch1Async, after the message name, so it does not clash with
    ''' DespatchSearchAsync, whose thirteen-argument signature differs only by DespatchID.
    ''' </summary>
    Public Overloads Sub DespatchSearch1Async(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String)
        Me.DespatchSearch1Async(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode, Nothing)
    End Sub

    Public Overloads Sub DespatchSearch1Async(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.DespatchSearch1OperationCompleted Is Nothing) Then
            Me.DespatchSearch1OperationCompleted = AddressOf Me.OnDespatchSearch1OperationCompleted
        End If
        ' Uses the DespatchSearch1 key, so the callback and wire names match the synchronous
        ' DespatchID overload.
        Me.InvokeAsync("DespatchSearch1", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode}, Me.DespatchSearch1OperationCompleted, userState)
    End Sub

    Private Sub OnDespatchSearch1OperationCompleted(ByVal arg As Object)
        If (Not (Me.DespatchSearch1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only for calls started through DespatchSearch1Async, separately from
            ' DespatchSearchCompleted.
            RaiseEvent DespatchSearch1Completed(Me, New DespatchSearch1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Paged variant of the DespatchID search. With no MessageName, Invoke finds it under
    ''' DespatchSearchForAPI, while the action and elements on the wire use the
    ''' DespatchSearchByDespatchIDForAPI names. Because IsNullable is True, a PageIndex or PageSize
    ''' of Nothing is sent as an element marked nil rather than being left out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByDespatchIDForAPI", RequestElementName:="DespatchSearchByDespatchIDForAPI", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DespatchSearchByDespatchIDForAPIResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function DespatchSearchForAPI(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal PageIndex As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal PageSize As System.Nullable(Of Integer)) As <System.Xml.Serialization.XmlElementAttribute("DespatchSearchByDespatchIDForAPIResult")> System.Data.DataSet
        ' Sixteen entries. Boxing turns a Nullable with a value into an Integer and an empty one
        ' into Nothing; for example, PageIndex 2 and PageSize 50 put 2 at index 14 and 50 at index
        ' 15.
        Dim results() As Object = Me.Invoke("DespatchSearchForAPI", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode, PageIndex, PageSize})
        ' The DataSet is read from the DespatchSearchByDespatchIDForAPIResult element; a Nothing
        ' reply passes through as Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class


End Namespace
