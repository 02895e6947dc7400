' Partial SOAP client proxy whose methods each call one operation of the wsMain web service: a
' blocking call that returns the first result, two async overloads that start the same operation
' without waiting, and a private completion handler that raises the matching Completed event.
' Control passes from an XxxAsync call to InvokeAsync. The per-operation XxxOperationCompleted
' delegate is created on first use and kept in a field. When the call ends, the
' On...OperationCompleted handler wraps Results, Error, Cancelled and UserState into a typed
' event-args object and raises the event. Every operation sends a dealer code, and most return a
' DataSet.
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
        ''' Completion callback for the LeadMandatoryFieldList operation, which InvokeAsync invokes
        ''' with an InvokeCompletedEventArgs once the response, a fault or a cancellation arrives;
        ''' it only forwards the outcome to subscribers of LeadMandatoryFieldListCompleted.
        ''' </summary>
        Private Sub OnLeadMandatoryFieldListOperationCompleted(ByVal arg As Object)
            ' LeadMandatoryFieldListCompletedEvent is the backing delegate of the event, so it is
            ' Nothing when no handler is attached; in that case the result is dropped without
            ' building an args object.
            If (Not (Me.LeadMandatoryFieldListCompletedEvent) Is Nothing) Then
                ' The protocol always passes InvokeCompletedEventArgs through the Object-typed
                ' callback parameter, so this cast is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from an async call are not thrown here; they travel in invokeArgs.Error,
                ' so handlers must check Error and Cancelled before reading the typed result from
                ' the args object.
                RaiseEvent LeadMandatoryFieldListCompleted(Me, New LeadMandatoryFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the string argument becomes a child element of a
        ''' LeadMandatoryFieldListAll element in the wsMain namespace, and the first URI is sent as
        ''' the SOAPAction header that selects the operation on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadMandatoryFieldListAll", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadMandatoryFieldListAll(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' failure. The Object array must list arguments in the same order as the method's
            ' parameters, because the protocol maps them by position to the wrapped request
            ' elements.
            Dim results() As Object = Me.Invoke("LeadMandatoryFieldListAll", New Object() {strDealerCode})
            ' The service's return value is the first element of the results array. If it is
            ' Nothing, CType yields a Nothing DataSet rather than an exception, so callers should
            ' test for Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, which leaves no token to
        ''' tell this call apart from other pending calls of the same operation.
        ''' </summary>
        Public Overloads Sub LeadMandatoryFieldListAllAsync(ByVal strDealerCode As String)
            Me.LeadMandatoryFieldListAllAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-Nothing userState identifies the call in the completed event and for CancelAsync;
        ''' the protocol rejects a userState that is already in use by another pending call.
        ''' </summary>
        Public Overloads Sub LeadMandatoryFieldListAllAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once and cached in the field, so repeated async
            ' calls reuse one delegate instead of allocating a new one each time.
            If (Me.LeadMandatoryFieldListAllOperationCompleted Is Nothing) Then
                Me.LeadMandatoryFieldListAllOperationCompleted = AddressOf Me.OnLeadMandatoryFieldListAllOperationCompleted
            End If
            ' InvokeAsync returns at once; the completion callback is later posted through the
            ' synchronization context captured at this point, so a UI caller receives the event on
            ' its own thread.
            Me.InvokeAsync("LeadMandatoryFieldListAll", New Object() {strDealerCode}, Me.LeadMandatoryFieldListAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a LeadMandatoryFieldListAll request finishes, including a failed or cancelled
        ''' one, and hands the outcome to LeadMandatoryFieldListAllCompleted.
        ''' </summary>
        Private Sub OnLeadMandatoryFieldListAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadMandatoryFieldListAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadMandatoryFieldListAllCompleted(Me, New LeadMandatoryFieldListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a lead number plus dealer code and returns a DataSet; the two values are sent as
        ''' separate elements named after the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomerMandatoryFieldsFromLead", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerMandatoryFieldsFromLead(ByVal LeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' LeadID is boxed into the argument array and sent first, before strDealerCode, to
            ' match the declared parameter order.
            Dim results() As Object = Me.Invoke("GetCustomerMandatoryFieldsFromLead", New Object() {LeadID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same request as the blocking version but non-blocking; the DataSet arrives later through
        ''' GetCustomerMandatoryFieldsFromLeadCompleted.
        ''' </summary>
        Public Overloads Sub GetCustomerMandatoryFieldsFromLeadAsync(ByVal LeadID As Integer, ByVal strDealerCode As String)
            Me.GetCustomerMandatoryFieldsFromLeadAsync(LeadID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' LeadID and strDealerCode are captured into the argument array now, so later changes to
        ''' caller variables do not affect the request.
        ''' </summary>
        Public Overloads Sub GetCustomerMandatoryFieldsFromLeadAsync(ByVal LeadID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetCustomerMandatoryFieldsFromLeadOperationCompleted Is Nothing) Then
                Me.GetCustomerMandatoryFieldsFromLeadOperationCompleted = AddressOf Me.OnGetCustomerMandatoryFieldsFromLeadOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerMandatoryFieldsFromLead", New Object() {LeadID, strDealerCode}, Me.GetCustomerMandatoryFieldsFromLeadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCustomerMandatoryFieldsFromLeadCompleted only when a handler is attached; the
        ''' args object carries the raw results array for the typed result property to read.
        ''' </summary>
        Private Sub OnGetCustomerMandatoryFieldsFromLeadOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerMandatoryFieldsFromLeadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerMandatoryFieldsFromLeadCompleted(Me, New GetCustomerMandatoryFieldsFromLeadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet to the service and receives a DataSet back, so the caller gets the
        ''' server's returned data rather than an update of the instance it passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadMandatoryFieldUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadMandatoryFieldUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is serialized to XML while Invoke runs, so only its contents at that
            ' moment are sent; edits made afterwards are not included.
            Dim results() As Object = Me.Invoke("LeadMandatoryFieldUpdate", New Object() {ds, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The DataSet passed here is serialized when the background request is sent, so callers
        ''' should not modify it until the completed event fires.
        ''' </summary>
        Public Overloads Sub LeadMandatoryFieldUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.LeadMandatoryFieldUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadMandatoryFieldUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadMandatoryFieldUpdateOperationCompleted Is Nothing) Then
                Me.LeadMandatoryFieldUpdateOperationCompleted = AddressOf Me.OnLeadMandatoryFieldUpdateOperationCompleted
            End If
            Me.InvokeAsync("LeadMandatoryFieldUpdate", New Object() {ds, strDealerCode}, Me.LeadMandatoryFieldUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for LeadMandatoryFieldUpdateAsync; any server fault is delivered in the
        ''' Error property of the raised event args instead of being thrown.
        ''' </summary>
        Private Sub OnLeadMandatoryFieldUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadMandatoryFieldUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadMandatoryFieldUpdateCompleted(Me, New LeadMandatoryFieldUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches region data for an integer id and a dealer code, with the id sent as the first
        ''' wrapped element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RegionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A fault or network failure surfaces as an exception from this line, and the method
            ' then returns nothing.
            Dim results() As Object = Me.Invoke("RegionList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub RegionListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.RegionListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses RegionListOperationCompleted as the callback, so results reach RegionListCompleted
        ''' and never the events of other operations.
        ''' </summary>
        Public Overloads Sub RegionListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.RegionListOperationCompleted Is Nothing) Then
                Me.RegionListOperationCompleted = AddressOf Me.OnRegionListOperationCompleted
            End If
            Me.InvokeAsync("RegionList", New Object() {iID, strDealerCode}, Me.RegionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegionListCompleted(Me, New RegionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one returns a Boolean instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RegionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("RegionSave", New Object() {dsChanges, strDealerCode})
            ' Because Option Strict is Off, CType performs a late-bound conversion; a Nothing
            ' first result becomes False, so a missing value cannot be told apart from a False
            ' reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub RegionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.RegionSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome of the async version is read from RegionSaveCompleted, and it is
        ''' only valid when Error is Nothing and Cancelled is False.
        ''' </summary>
        Public Overloads Sub RegionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.RegionSaveOperationCompleted Is Nothing) Then
                Me.RegionSaveOperationCompleted = AddressOf Me.OnRegionSaveOperationCompleted
            End If
            Me.InvokeAsync("RegionSave", New Object() {dsChanges, strDealerCode}, Me.RegionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegionSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegionSaveCompleted(Me, New RegionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the currency list for one dealer code as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CurrencyList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CurrencyListAsync(ByVal strDealerCode As String)
            Me.CurrencyListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' A caller running several CurrencyList requests at once must pass a distinct userState
        ''' for each one to match results to requests.
        ''' </summary>
        Public Overloads Sub CurrencyListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CurrencyListOperationCompleted Is Nothing) Then
                Me.CurrencyListOperationCompleted = AddressOf Me.OnCurrencyListOperationCompleted
            End If
            Me.InvokeAsync("CurrencyList", New Object() {strDealerCode}, Me.CurrencyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyListCompleted(Me, New CurrencyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends changed currency data and returns a DataSet; the wrapped request element is named
        ''' CurrencySave after this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CurrencySave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CurrencySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CurrencySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CurrencySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CurrencySaveOperationCompleted Is Nothing) Then
                Me.CurrencySaveOperationCompleted = AddressOf Me.OnCurrencySaveOperationCompleted
            End If
            ' dsChanges and strDealerCode are sent in that order, matching the synchronous
            ' CurrencySave call.
            Me.InvokeAsync("CurrencySave", New Object() {dsChanges, strDealerCode}, Me.CurrencySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencySaveCompleted(Me, New CurrencySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of three CurrencyRatelist overloads. Because they share a VB name, each one sets
        ''' explicit request and response element names (CurrencyRatelist01 here) and its own
        ''' SOAPAction, so the server can tell the three messages apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyRatelist01", RequestElementName:="CurrencyRatelist01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CurrencyRatelist01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyRatelist(ByVal currencyID As Integer, ByVal EffictiveDate As Date, <System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As <System.Xml.Serialization.XmlElementAttribute("CurrencyRatelist01Result")> System.Data.DataSet
            ' The name passed to Invoke selects which method's SOAP metadata the protocol uses.
            ' This overload has no MessageName, so it is looked up by its own name; the other two
            ' overloads use CurrencyRatelist1 and CurrencyRatelist2.
            Dim results() As Object = Me.Invoke("CurrencyRatelist", New Object() {currencyID, EffictiveDate, DealerCode1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Async wrapper for the three-argument overload. VB cannot overload on the Async suffix
        ''' alone, so the other overloads get numbered names, CurrencyRatelist1Async and
        ''' CurrencyRatelist2Async.
        ''' </summary>
        Public Overloads Sub CurrencyRatelistAsync(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode1 As String)
            Me.CurrencyRatelistAsync(currencyID, EffictiveDate, DealerCode1, Nothing)
        End Sub
        
        Public Overloads Sub CurrencyRatelistAsync(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode1 As String, ByVal userState As Object)
            If (Me.CurrencyRatelistOperationCompleted Is Nothing) Then
                Me.CurrencyRatelistOperationCompleted = AddressOf Me.OnCurrencyRatelistOperationCompleted
            End If
            ' The arguments go out as currencyID, EffictiveDate and then DealerCode1. On the wire,
            ' DealerCode1 is written as an element named DealerCode because of the
            ' XmlElementAttribute on the synchronous signature.
            Me.InvokeAsync("CurrencyRatelist", New Object() {currencyID, EffictiveDate, DealerCode1}, Me.CurrencyRatelistOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyRatelistOperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyRatelistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyRatelistCompleted(Me, New CurrencyRatelistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName gives this dealer-code-only overload the distinct key CurrencyRatelist1,
        ''' which the Invoke and InvokeAsync calls below must use; with the default name they would
        ''' resolve to the three-argument overload instead.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="CurrencyRatelist1")>  _
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyRatelist02", RequestElementName:="CurrencyRatelist02", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CurrencyRatelist02Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyRatelist(<System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As <System.Xml.Serialization.XmlElementAttribute("CurrencyRatelist02Result")> System.Data.DataSet
            ' The string must stay equal to the MessageName above; changing either one alone makes
            ' the proxy fail to find the method metadata at run time.
            Dim results() As Object = Me.Invoke("CurrencyRatelist1", New Object() {DealerCode1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Pairs with the single-argument CurrencyRatelist overload; its numbered name mirrors the
        ''' MessageName rather than the VB function name.
        ''' </summary>
        Public Overloads Sub CurrencyRatelist1Async(ByVal DealerCode1 As String)
            Me.CurrencyRatelist1Async(DealerCode1, Nothing)
        End Sub
        
        Public Overloads Sub CurrencyRatelist1Async(ByVal DealerCode1 As String, ByVal userState As Object)
            If (Me.CurrencyRatelist1OperationCompleted Is Nothing) Then
                Me.CurrencyRatelist1OperationCompleted = AddressOf Me.OnCurrencyRatelist1OperationCompleted
            End If
            ' Sends only the dealer code, under the CurrencyRatelist1 message, and reports through
            ' CurrencyRatelist1Completed.
            Me.InvokeAsync("CurrencyRatelist1", New Object() {DealerCode1}, Me.CurrencyRatelist1OperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyRatelist1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyRatelist1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyRatelist1Completed(Me, New CurrencyRatelist1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The five-argument overload, with a date range, gets the key CurrencyRatelist2 and the
        ''' request element CurrencyRatelist03. The numbering of MessageName and element names
        ''' differs by one, so the two must not be matched by number.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="CurrencyRatelist2")>  _
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyRatelist03", RequestElementName:="CurrencyRatelist03", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CurrencyRatelist03Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyRatelist(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, <System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As <System.Xml.Serialization.XmlElementAttribute("CurrencyRatelist03Result")> System.Data.DataSet
            ' Argument order is currencyID, EffictiveDate, DateFrom, DateTo, DealerCode1. Swapping
            ' the two range dates would go unnoticed by the compiler because they share the Date
            ' type.
            Dim results() As Object = Me.Invoke("CurrencyRatelist2", New Object() {currencyID, EffictiveDate, DateFrom, DateTo, DealerCode1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CurrencyRatelist2Async(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DealerCode1 As String)
            Me.CurrencyRatelist2Async(currencyID, EffictiveDate, DateFrom, DateTo, DealerCode1, Nothing)
        End Sub
        
        ''' <summary>
        ''' All five values are captured at call time. Results come back through
        ''' CurrencyRatelist2Completed, separate from the events of the other two overloads.
        ''' </summary>
        Public Overloads Sub CurrencyRatelist2Async(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DealerCode1 As String, ByVal userState As Object)
            If (Me.CurrencyRatelist2OperationCompleted Is Nothing) Then
                Me.CurrencyRatelist2OperationCompleted = AddressOf Me.OnCurrencyRatelist2OperationCompleted
            End If
            Me.InvokeAsync("CurrencyRatelist2", New Object() {currencyID, EffictiveDate, DateFrom, DateTo, DealerCode1}, Me.CurrencyRatelist2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Each CurrencyRatelist overload has its own completion handler and event, so a subscriber
        ''' to one does not see results started through another.
        ''' </summary>
        Private Sub OnCurrencyRatelist2OperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyRatelist2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyRatelist2Completed(Me, New CurrencyRatelist2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses default element names, unlike CurrencyRatelist, but still renames DealerCode1 to
        ''' the DealerCode element on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyRateSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyRateSave(ByVal DS As System.Data.DataSet, <System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As System.Data.DataSet
            ' The DataSet is sent as DS, and the value returned in the first result slot is a new
            ' DataSet rather than the instance passed in.
            Dim results() As Object = Me.Invoke("CurrencyRateSave", New Object() {DS, DealerCode1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CurrencyRateSaveAsync(ByVal DS As System.Data.DataSet, ByVal DealerCode1 As String)
            Me.CurrencyRateSaveAsync(DS, DealerCode1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through CurrencyRateSaveCompleted; DS should stay unchanged until the request
        ''' has been sent.
        ''' </summary>
        Public Overloads Sub CurrencyRateSaveAsync(ByVal DS As System.Data.DataSet, ByVal DealerCode1 As String, ByVal userState As Object)
            If (Me.CurrencyRateSaveOperationCompleted Is Nothing) Then
                Me.CurrencyRateSaveOperationCompleted = AddressOf Me.OnCurrencyRateSaveOperationCompleted
            End If
            Me.InvokeAsync("CurrencyRateSave", New Object() {DS, DealerCode1}, Me.CurrencyRateSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyRateSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyRateSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyRateSaveCompleted(Me, New CurrencyRateSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as CurrencyRateSave, a DataSet plus a dealer code sent as DealerCode, but it
        ''' targets the separate ExchangeCurrencyRateSave action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExchangeCurrencyRateSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExchangeCurrencyRateSave(ByVal DS As System.Data.DataSet, <System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ExchangeCurrencyRateSave", New Object() {DS, DealerCode1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ExchangeCurrencyRateSaveAsync(ByVal DS As System.Data.DataSet, ByVal DealerCode1 As String)
            Me.ExchangeCurrencyRateSaveAsync(DS, DealerCode1, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other operations, passing the same non-Nothing userState to two overlapping
        ''' calls makes the second call fail instead of queueing.
        ''' </summary>
        Public Overloads Sub ExchangeCurrencyRateSaveAsync(ByVal DS As System.Data.DataSet, ByVal DealerCode1 As String, ByVal userState As Object)
            If (Me.ExchangeCurrencyRateSaveOperationCompleted Is Nothing) Then
                Me.ExchangeCurrencyRateSaveOperationCompleted = AddressOf Me.OnExchangeCurrencyRateSaveOperationCompleted
            End If
            Me.InvokeAsync("ExchangeCurrencyRateSave", New Object() {DS, DealerCode1}, Me.ExchangeCurrencyRateSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the ExchangeCurrencyRateSave outcome, including faults in Error, only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnExchangeCurrencyRateSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExchangeCurrencyRateSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExchangeCurrencyRateSaveCompleted(Me, New ExchangeCurrencyRateSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns lookup data for currencies for one dealer code, which is sent as the DealerCode
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyLookUpList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyLookUpList(<System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As System.Data.DataSet
            ' Blocking call; like the other synchronous methods, it propagates SOAP faults as
            ' exceptions rather than returning an empty DataSet.
            Dim results() As Object = Me.Invoke("CurrencyLookUpList", New Object() {DealerCode1})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event cannot tell this call apart from
        ''' other pending CurrencyLookUpList calls.
        ''' </summary>
        Public Overloads Sub CurrencyLookUpListAsync(ByVal DealerCode1 As String)
            Me.CurrencyLookUpListAsync(DealerCode1, Nothing)
        End Sub
        
        Public Overloads Sub CurrencyLookUpListAsync(ByVal DealerCode1 As String, ByVal userState As Object)
            ' The callback field is filled on first use with the completion handler, and later
            ' calls reuse the same delegate.
            If (Me.CurrencyLookUpListOperationCompleted Is Nothing) Then
                Me.CurrencyLookUpListOperationCompleted = AddressOf Me.OnCurrencyLookUpListOperationCompleted
            End If
            ' The reply is delivered through the CurrencyLookUpList completion handler on the
            ' caller's captured synchronization context.
            Me.InvokeAsync("CurrencyLookUpList", New Object() {DealerCode1}, Me.CurrencyLookUpListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
