' Client-side SOAP calls for searching self-bill invoices and fetching self-bill commission
' statement details and reprints, written as members of a class derived from
' SoapHttpClientProtocol. Blocking functions send their arguments through Invoke and cast the
' first returned object to a DataSet or a byte array. Matching Async subs go through InvokeAsync
' instead. Each operation keeps its completion delegate in its own field, created on first use,
' and that delegate turns the finished call into an operation-specific event. The name string
' given to Invoke or InvokeAsync is what links a call to its SOAP attributes, so VB overloads that
' share a name are separated by message names ending in 1.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub SearchSelfInvoicesForPeriodAsync(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String)
            ' Passing Nothing as userState leaves the completed event without a caller token, so a
            ' handler cannot tell overlapping period searches apart and CancelAsync cannot single
            ' this call out.
            Me.SearchSelfInvoicesForPeriodAsync(strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables, strGreaterThan, strLessThan, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchSelfInvoicesForPeriodAsync(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String, ByVal userState As Object)
            ' The delegate is created only on the first async call and kept in the field, so every
            ' later call reuses one instance instead of allocating a new one each time.
            If (Me.SearchSelfInvoicesForPeriodOperationCompleted Is Nothing) Then
                Me.SearchSelfInvoicesForPeriodOperationCompleted = AddressOf Me.OnSearchSelfInvoicesForPeriodOperationCompleted
            End If
            ' The array must list the nine arguments in the order of the web method's parameters,
            ' because the serializer matches them by position. The sub returns at once, and the
            ' outcome comes back through the stored delegate.
            Me.InvokeAsync("SearchSelfInvoicesForPeriod", New Object() {strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables, strGreaterThan, strLessThan}, Me.SearchSelfInvoicesForPeriodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous period search ends, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnSearchSelfInvoicesForPeriodOperationCompleted(ByVal arg As Object)
            ' SearchSelfInvoicesForPeriodCompletedEvent is the hidden delegate field VB creates
            ' for the event. When no handler is attached, the reply, including any error, is
            ' dropped without notice.
            If (Not (Me.SearchSelfInvoicesForPeriodCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds
                ' for calls started by the sub above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go into the typed args as received. A
                ' server fault or transport failure arrives in Error rather than being thrown from
                ' here.
                RaiseEvent SearchSelfInvoicesForPeriodCompleted(Me, New SearchSelfInvoicesForPeriodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForFreeTextOnly", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchSelfInvoicesForFreeTextOnly(ByVal strDealerCode As String, ByVal DealerID As Integer) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. With wrapped literal style, dealer code and
            ' dealer ID become child elements of a SearchSelfInvoicesForFreeTextOnly request
            ' element, and a server fault is thrown here as a SoapException.
            Dim results() As Object = Me.Invoke("SearchSelfInvoicesForFreeTextOnly", New Object() {strDealerCode, DealerID})
            ' Element 0 of the results array holds the return value. The cast assumes the response
            ' element deserializes as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchSelfInvoicesForFreeTextOnlyAsync(ByVal strDealerCode As String, ByVal DealerID As Integer)
            ' Forwards to the three-argument overload with no token, so completions of this call
            ' carry a null UserState.
            Me.SearchSelfInvoicesForFreeTextOnlyAsync(strDealerCode, DealerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchSelfInvoicesForFreeTextOnlyAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal userState As Object)
            ' This field is separate from the period-search one, so completions of this operation
            ' raise only their own event.
            If (Me.SearchSelfInvoicesForFreeTextOnlyOperationCompleted Is Nothing) Then
                Me.SearchSelfInvoicesForFreeTextOnlyOperationCompleted = AddressOf Me.OnSearchSelfInvoicesForFreeTextOnlyOperationCompleted
            End If
            ' The two values are sent in parameter order, dealer code then dealer ID, matching the
            ' blocking call above.
            Me.InvokeAsync("SearchSelfInvoicesForFreeTextOnly", New Object() {strDealerCode, DealerID}, Me.SearchSelfInvoicesForFreeTextOnlyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchSelfInvoicesForFreeTextOnlyOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to the free-text completion event, the result is discarded.
            If (Not (Me.SearchSelfInvoicesForFreeTextOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw results array. Element 0 is where the DataSet sits,
                ' as in the blocking call.
                RaiseEvent SearchSelfInvoicesForFreeTextOnlyCompleted(Me, New SearchSelfInvoicesForFreeTextOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForFreeTextOnlyWithD"& _ 
            "ealerIds", RequestElementName:="SearchSelfInvoicesForFreeTextOnlyWithDealerIds", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SearchSelfInvoicesForFreeTextOnly1")>  _
        Public Function SearchSelfInvoicesForFreeTextOnly(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult")> System.Data.DataSet
            ' The string passed here is the message name, not the VB name. MessageName
            ' SearchSelfInvoicesForFreeTextOnly1 is what separates this four-argument overload
            ' from the two-argument one that shares its VB name. On the wire, the request element
            ' is SearchSelfInvoicesForFreeTextOnlyWithDealerIds.
            Dim results() As Object = Me.Invoke("SearchSelfInvoicesForFreeTextOnly1", New Object() {strDealerCode, DealerID, DealerList, DealerCategoryID})
            ' The DataSet is read from the element named by the XmlElementAttribute on the return
            ' type, SearchSelfInvoicesForFreeTextOnlyWithDealerIdsResult, not from the default
            ' Result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchSelfInvoicesForFreeTextOnly1Async(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer)
            ' The Async subs and their event take the 1 suffix from the message name, so they stay
            ' distinct from the two-argument free-text operation's subs and event.
            Me.SearchSelfInvoicesForFreeTextOnly1Async(strDealerCode, DealerID, DealerList, DealerCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchSelfInvoicesForFreeTextOnly1Async(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal DealerList As String, ByVal DealerCategoryID As Integer, ByVal userState As Object)
            ' This operation has its own delegate field, so completions of the two free-text
            ' operations never cross over.
            If (Me.SearchSelfInvoicesForFreeTextOnly1OperationCompleted Is Nothing) Then
                Me.SearchSelfInvoicesForFreeTextOnly1OperationCompleted = AddressOf Me.OnSearchSelfInvoicesForFreeTextOnly1OperationCompleted
            End If
            ' Must use the same message name as the blocking call so both paths share one SOAP
            ' description. The four values go in order: dealer code, dealer ID, dealer list,
            ' category ID.
            Me.InvokeAsync("SearchSelfInvoicesForFreeTextOnly1", New Object() {strDealerCode, DealerID, DealerList, DealerCategoryID}, Me.SearchSelfInvoicesForFreeTextOnly1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchSelfInvoicesForFreeTextOnly1OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the dealer-list search result is dropped here.
            If (Not (Me.SearchSelfInvoicesForFreeTextOnly1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries whatever InvokeAsync collected. A caller reading the result
                ' should check Error and Cancelled first.
                RaiseEvent SearchSelfInvoicesForFreeTextOnly1Completed(Me, New SearchSelfInvoicesForFreeTextOnly1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillCommissionStatmentDetails(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String) As System.Data.DataSet
            ' With wrapped literal style, the request element SelfBillCommissionStatmentDetails
            ' holds strDealerCode, CutOffDate, ignore and strDealerList as children, in that
            ' order. No MessageName is set, so the plain method name is the key.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentDetails", New Object() {strDealerCode, CutOffDate, ignore, strDealerList})
            ' The return is taken as a DataSet, unlike the seven-argument overload below, which
            ' returns bytes.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsAsync(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String)
            ' No user token is given, so concurrent details requests cannot be told apart in the
            ' completion event.
            Me.SelfBillCommissionStatmentDetailsAsync(strDealerCode, CutOffDate, ignore, strDealerList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsAsync(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal userState As Object)
            ' This delegate is stored once and reused on every details call.
            If (Me.SelfBillCommissionStatmentDetailsOperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentDetailsOperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentDetailsOperationCompleted
            End If
            ' The argument order repeats the blocking call exactly. Reordering these values would
            ' put a date where a string is expected in the serialized request.
            Me.InvokeAsync("SelfBillCommissionStatmentDetails", New Object() {strDealerCode, CutOffDate, ignore, strDealerList}, Me.SelfBillCommissionStatmentDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentDetailsOperationCompleted(ByVal arg As Object)
            ' The check uses the event's hidden backing field, so a handler must be attached
            ' before the call completes, or the reply is lost.
            If (Not (Me.SelfBillCommissionStatmentDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go through untouched. The DataSet is unwrapped later from element 0.
                RaiseEvent SelfBillCommissionStatmentDetailsCompleted(Me, New SelfBillCommissionStatmentDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsFrom"& _ 
            "SelfBill", RequestElementName:="SelfBillCommissionStatmentDetailsFromSelfBill", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SelfBillCommissionStatmentDetailsFromSelfBillResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SelfBillCommissionStatmentDetails1")>  _
        Public Function SelfBillCommissionStatmentDetails(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SelfBillCommissionStatmentDetailsFromSelfBillResult", DataType:="base64Binary")> Byte()
            ' Message SelfBillCommissionStatmentDetails1 sends seven values under the request
            ' element SelfBillCommissionStatmentDetailsFromSelfBill. The reply is a base64Binary
            ' element that the serializer decodes into a byte array, not a DataSet.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentDetails1", New Object() {strDealerCode, CutOffDate, ignore, strDealerList, CalledFromSelfBill, bInvoiceAF, bGenerateSB})
            ' The Byte() cast matches the base64Binary type declared on the return element.
            ' Callers receive raw bytes and have to interpret them.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetails1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean)
            ' Fills in Nothing for userState and forwards all seven arguments unchanged.
            Me.SelfBillCommissionStatmentDetails1Async(strDealerCode, CutOffDate, ignore, strDealerList, CalledFromSelfBill, bInvoiceAF, bGenerateSB, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetails1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal bGenerateSB As Boolean, ByVal userState As Object)
            ' This is the first-call delegate setup for the byte-returning details operation, kept
            ' apart from the DataSet variant's field.
            If (Me.SelfBillCommissionStatmentDetails1OperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentDetails1OperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentDetails1OperationCompleted
            End If
            ' The message name has to stay SelfBillCommissionStatmentDetails1. The plain name
            ' would select the four-argument DataSet layout and send the wrong element.
            Me.InvokeAsync("SelfBillCommissionStatmentDetails1", New Object() {strDealerCode, CutOffDate, ignore, strDealerList, CalledFromSelfBill, bInvoiceAF, bGenerateSB}, Me.SelfBillCommissionStatmentDetails1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentDetails1OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned bytes are discarded here.
            If (Not (Me.SelfBillCommissionStatmentDetails1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation, element 0 of Results holds a byte array rather than a
                ' DataSet.
                RaiseEvent SelfBillCommissionStatmentDetails1Completed(Me, New SelfBillCommissionStatmentDetails1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsAF1",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillCommissionStatmentDetailsAF1(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String) As System.Data.DataSet
            ' Same four parameters as the basic details call, but this one is sent under its own
            ' SOAP action and request element, SelfBillCommissionStatmentDetailsAF1.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentDetailsAF1", New Object() {strDealerCode, CutOffDate, ignore, strDealerList})
            ' Element 0 is cast to DataSet, just as in the other DataSet-returning calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsAF1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String)
            ' Forwards with a null user token.
            Me.SelfBillCommissionStatmentDetailsAF1Async(strDealerCode, CutOffDate, ignore, strDealerList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsAF1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal ignore As Boolean, ByVal strDealerList As String, ByVal userState As Object)
            ' The AF1 completion delegate is created once and then reused.
            If (Me.SelfBillCommissionStatmentDetailsAF1OperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentDetailsAF1OperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentDetailsAF1OperationCompleted
            End If
            ' The operation name and argument order here must match the blocking AF1 function.
            Me.InvokeAsync("SelfBillCommissionStatmentDetailsAF1", New Object() {strDealerCode, CutOffDate, ignore, strDealerList}, Me.SelfBillCommissionStatmentDetailsAF1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentDetailsAF1OperationCompleted(ByVal arg As Object)
            ' No handler means the AF1 result is ignored.
            If (Not (Me.SelfBillCommissionStatmentDetailsAF1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so failures surface only through the
                ' event args.
                RaiseEvent SelfBillCommissionStatmentDetailsAF1Completed(Me, New SelfBillCommissionStatmentDetailsAF1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsReP"& _ 
            "rintAF1", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillCommissionStatmentDetailsRePrintAF1(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Data.DataSet
            ' This reprint call takes a self-bill ID and a dealer ID instead of a dealer list. Two
            ' other reprint calls below use the same four-value shape, so only the operation name
            ' decides which server method runs.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentDetailsRePrintAF1", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate})
            ' Element 0 of the reply is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsRePrintAF1Async(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date)
            ' Forwards with no user token, so the completion event carries a null UserState.
            Me.SelfBillCommissionStatmentDetailsRePrintAF1Async(strDealerCode, SelfBillID, DealerID, CutOffDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsRePrintAF1Async(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal userState As Object)
            ' The delegate is stored on first use and shared by later AF1 reprint calls.
            If (Me.SelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted
            End If
            ' The values are sent in the order dealer code, self-bill ID, dealer ID, cut-off date.
            Me.InvokeAsync("SelfBillCommissionStatmentDetailsRePrintAF1", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate}, Me.SelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentDetailsRePrintAF1OperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the AF1 reprint result is dropped.
            If (Not (Me.SelfBillCommissionStatmentDetailsRePrintAF1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper keeps UserState, which lets a handler match this completion to the
                ' call that started it.
                RaiseEvent SelfBillCommissionStatmentDetailsRePrintAF1Completed(Me, New SelfBillCommissionStatmentDetailsRePrintAF1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsReP"& _ 
            "rintWithAF", RequestElementName:="SelfBillCommissionStatmentDetailsRePrintWithAF", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SelfBillCommissionStatmentDetailsRePrintWithAFResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillCommissionStatmentDetailsRePrint(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SelfBillCommissionStatmentDetailsRePrintWithAFResult")> System.Data.DataSet
            ' No MessageName is set, so the VB name SelfBillCommissionStatmentDetailsRePrint is
            ' the key. The request element and SOAP action, however, end in RePrintWithAF, so on
            ' the wire this call differs from the four-argument overload of the same VB name.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentDetailsRePrint", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate, CalledFromSelfBill, bInvoiceAF})
            ' The reply is read from SelfBillCommissionStatmentDetailsRePrintWithAFResult, as the
            ' return attribute declares.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsRePrintAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean)
            ' Passes Nothing as userState and forwards the six arguments in the same order.
            Me.SelfBillCommissionStatmentDetailsRePrintAsync(strDealerCode, SelfBillID, DealerID, CutOffDate, CalledFromSelfBill, bInvoiceAF, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsRePrintAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal userState As Object)
            ' This field belongs to the six-argument reprint, and its Async names carry no suffix.
            If (Me.SelfBillCommissionStatmentDetailsRePrintOperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentDetailsRePrintOperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentDetailsRePrintOperationCompleted
            End If
            ' This uses the same key as the blocking six-argument call. Changing it to the
            ' RePrint1 name would serialize under the four-argument layout.
            Me.InvokeAsync("SelfBillCommissionStatmentDetailsRePrint", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate, CalledFromSelfBill, bInvoiceAF}, Me.SelfBillCommissionStatmentDetailsRePrintOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentDetailsRePrintOperationCompleted(ByVal arg As Object)
            ' If the reprint-with-flags event has no subscriber, the result is discarded.
            If (Not (Me.SelfBillCommissionStatmentDetailsRePrintCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args pass through unchanged, so errors appear only in Error.
                RaiseEvent SelfBillCommissionStatmentDetailsRePrintCompleted(Me, New SelfBillCommissionStatmentDetailsRePrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentDetailsReP"& _ 
            "rint", RequestElementName:="SelfBillCommissionStatmentDetailsRePrint", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SelfBillCommissionStatmentDetailsRePrintResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SelfBillCommissionStatmentDetailsRePrint1")>  _
        Public Function SelfBillCommissionStatmentDetailsRePrint(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As <System.Xml.Serialization.XmlElementAttribute("SelfBillCommissionStatmentDetailsRePrintResult")> System.Data.DataSet
            ' MessageName SelfBillCommissionStatmentDetailsRePrint1 is the key here, while the
            ' request element sent is SelfBillCommissionStatmentDetailsRePrint. The VB names and
            ' wire names are crossed relative to the six-argument overload, so editing either
            ' string moves calls to the other layout.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentDetailsRePrint1", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate})
            ' The DataSet is taken from element 0, read from
            ' SelfBillCommissionStatmentDetailsRePrintResult.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsRePrint1Async(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date)
            ' Forwards with no user token, following the suffixed message name.
            Me.SelfBillCommissionStatmentDetailsRePrint1Async(strDealerCode, SelfBillID, DealerID, CutOffDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentDetailsRePrint1Async(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal userState As Object)
            ' This delegate field is separate from the six-argument reprint's, so the two
            ' completion events stay independent.
            If (Me.SelfBillCommissionStatmentDetailsRePrint1OperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentDetailsRePrint1OperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentDetailsRePrint1OperationCompleted
            End If
            ' The key and argument order match the blocking four-argument reprint.
            Me.InvokeAsync("SelfBillCommissionStatmentDetailsRePrint1", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate}, Me.SelfBillCommissionStatmentDetailsRePrint1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentDetailsRePrint1OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the four-argument reprint result is lost.
            If (Not (Me.SelfBillCommissionStatmentDetailsRePrint1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hold the DataSet in element 0 of Results, along with any error.
                RaiseEvent SelfBillCommissionStatmentDetailsRePrint1Completed(Me, New SelfBillCommissionStatmentDetailsRePrint1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillCommissionStatmentElementDeta"& _ 
            "ilsRePrint", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillCommissionStatmentElementDetailsRePrint(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date) As System.Data.DataSet
            ' Same four-value shape as the other reprint calls, but this one targets the
            ' SelfBillCommissionStatmentElementDetailsRePrint action with no MessageName, so the
            ' method name is the key.
            Dim results() As Object = Me.Invoke("SelfBillCommissionStatmentElementDetailsRePrint", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate})
            ' Element 0 is cast to DataSet, under the default response element naming.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentElementDetailsRePrintAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date)
            ' Forwards with a null user token.
            Me.SelfBillCommissionStatmentElementDetailsRePrintAsync(strDealerCode, SelfBillID, DealerID, CutOffDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillCommissionStatmentElementDetailsRePrintAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal DealerID As Integer, ByVal CutOffDate As Date, ByVal userState As Object)
            ' The completion delegate for the element-details reprint is created once per proxy
            ' instance.
            If (Me.SelfBillCommissionStatmentElementDetailsRePrintOperationCompleted Is Nothing) Then
                Me.SelfBillCommissionStatmentElementDetailsRePrintOperationCompleted = AddressOf Me.OnSelfBillCommissionStatmentElementDetailsRePrintOperationCompleted
            End If
            ' The order of dealer code, self-bill ID, dealer ID and cut-off date must match the
            ' blocking call.
            Me.InvokeAsync("SelfBillCommissionStatmentElementDetailsRePrint", New Object() {strDealerCode, SelfBillID, DealerID, CutOffDate}, Me.SelfBillCommissionStatmentElementDetailsRePrintOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillCommissionStatmentElementDetailsRePrintOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the element-details result is dropped without notice.
            If (Not (Me.SelfBillCommissionStatmentElementDetailsRePrintCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed to the typed args for the
                ' handler to inspect.
                RaiseEvent SelfBillCommissionStatmentElementDetailsRePrintCompleted(Me, New SelfBillCommissionStatmentElementDetailsRePrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
