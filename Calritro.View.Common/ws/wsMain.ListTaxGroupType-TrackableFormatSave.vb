' Wraps remote web-service operations for tax groups, languages, translations, trackable formats,
' data types and stock age alerts as local calls on a SOAP client proxy. The operations share one
' pattern. A synchronous function puts its arguments, in declaration order, into an object array,
' passes it to the base Invoke under the operation name, and casts element 0 of the reply. A pair
' of Async subs caches a completion delegate the first time and hands it to InvokeAsync. A private
' handler then turns the base completion arguments into a typed event. Every operation takes the
' dealer code as its last business argument, and the only state shared between calls is the cached
' delegates and the event subscriber lists.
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
        ''' Starts TaxGroupListByProduct without blocking. The product, country and dealer code are
        ''' sent in this order, and InvokeAsync matches array positions to the parameters of the
        ''' proxy method whose name is given as the string. userState comes back unchanged in the
        ''' completion event, and the base CancelAsync uses it to pick which pending call to cancel.
        ''' </summary>
        Public Overloads Sub TaxGroupListByProductAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created once and kept in a field, so later calls reuse
            ' the same instance instead of building a new one each time.
            If (Me.TaxGroupListByProductOperationCompleted Is Nothing) Then
                Me.TaxGroupListByProductOperationCompleted = AddressOf Me.OnTaxGroupListByProductOperationCompleted
            End If
            ' Returns at once. When the reply arrives, the base class calls the cached delegate
            ' with an InvokeCompletedEventArgs on the synchronization context captured here, so a
            ' call started on a UI thread completes on that thread.
            Me.InvokeAsync("TaxGroupListByProduct", New Object() {iProductID, iCountryID, strDealerCode}, Me.TaxGroupListByProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped completion callback to the typed
        ''' TaxGroupListByProductCompleted event that callers subscribe to.
        ''' </summary>
        Private Sub OnTaxGroupListByProductOperationCompleted(ByVal arg As Object)
            ' TaxGroupListByProductCompletedEvent is the hidden delegate field behind the event.
            ' With no subscribers, no event args are built and the reply is dropped.
            If (Not (Me.TaxGroupListByProductCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to completion callbacks, so this
                ' cast matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded untouched. Handlers should
                ' check Error and Cancelled before reading the reply, because a failed or
                ' cancelled call carries no reply data.
                RaiseEvent TaxGroupListByProductCompleted(Me, New TaxGroupListByProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first value is sent as the SOAPAction header. Literal use with Wrapped style sends
        ''' the arguments as child elements, named after the parameters, inside an element named
        ''' after the operation. Renaming strDealerCode or this method therefore changes the message
        ''' the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListTaxGroupType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListTaxGroupType(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives. A SOAP fault from the server
            ' surfaces here as a SoapException, and a transport failure as a WebException; this
            ' method catches neither.
            Dim results() As Object = Me.Invoke("ListTaxGroupType", New Object() {strDealerCode})
            ' Element 0 of the reply array is the operation's return value. If the reply has no
            ' value, the cast yields Nothing rather than an empty DataSet, so callers must test
            ' for Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It passes Nothing, so handlers cannot tell this call apart
        ''' from other ListTaxGroupType calls started the same way.
        ''' </summary>
        Public Overloads Sub ListTaxGroupTypeAsync(ByVal strDealerCode As String)
            Me.ListTaxGroupTypeAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other Async subs: cache the delegate, then queue the call with the
        ''' dealer code as the only argument.
        ''' </summary>
        Public Overloads Sub ListTaxGroupTypeAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListTaxGroupTypeOperationCompleted Is Nothing) Then
                Me.ListTaxGroupTypeOperationCompleted = AddressOf Me.OnListTaxGroupTypeOperationCompleted
            End If
            ' The operation name string must match the synchronous ListTaxGroupType method,
            ' because the base class reads the SOAP attribute and parameter list from that method.
            Me.InvokeAsync("ListTaxGroupType", New Object() {strDealerCode}, Me.ListTaxGroupTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync. It wraps the base results in
        ''' ListTaxGroupTypeCompletedEventArgs so subscribers get a typed result.
        ''' </summary>
        Private Sub OnListTaxGroupTypeOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when ListTaxGroupTypeCompleted has no handlers.
            If (Not (Me.ListTaxGroupTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListTaxGroupTypeCompleted(Me, New ListTaxGroupTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another wrapped literal operation. The four parameter names become element names in the
        ''' request, so they must stay in step with the service contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageTranslationSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageTranslationSearch(ByVal iTranslationID As Integer, ByVal iLanguageID As Integer, ByVal strFreeText As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The object array follows parameter order: translation ID, language ID, free text,
            ' dealer code. Swapping the two integer arguments still compiles but sends the wrong
            ' filters.
            Dim results() As Object = Me.Invoke("LanguageTranslationSearch", New Object() {iTranslationID, iLanguageID, strFreeText, strDealerCode})
            ' Returns Nothing, not an empty DataSet, when the reply carries no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completion handlers cannot tell concurrent searches
        ''' apart.
        ''' </summary>
        Public Overloads Sub LanguageTranslationSearchAsync(ByVal iTranslationID As Integer, ByVal iLanguageID As Integer, ByVal strFreeText As String, ByVal strDealerCode As String)
            Me.LanguageTranslationSearchAsync(iTranslationID, iLanguageID, strFreeText, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only way a LanguageTranslationSearchCompleted handler can link a result
        ''' to the search that produced it. Pass a distinct object per call when several may be in
        ''' flight.
        ''' </summary>
        Public Overloads Sub LanguageTranslationSearchAsync(ByVal iTranslationID As Integer, ByVal iLanguageID As Integer, ByVal strFreeText As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LanguageTranslationSearchOperationCompleted Is Nothing) Then
                Me.LanguageTranslationSearchOperationCompleted = AddressOf Me.OnLanguageTranslationSearchOperationCompleted
            End If
            ' The argument array here must keep the same order as in the synchronous
            ' LanguageTranslationSearch, or the request elements get the wrong values.
            Me.InvokeAsync("LanguageTranslationSearch", New Object() {iTranslationID, iLanguageID, strFreeText, strDealerCode}, Me.LanguageTranslationSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped callback argument into LanguageTranslationSearchCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnLanguageTranslationSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageTranslationSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LanguageTranslationSearchCompleted(Me, New LanguageTranslationSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Dealer-scoped list operation whose only argument is the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerLanguageList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerLanguageList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-element array, because strDealerCode is the only parameter sent.
            Dim results() As Object = Me.Invoke("DealerLanguageList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub DealerLanguageListAsync(ByVal strDealerCode As String)
            Me.DealerLanguageListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the completion delegate, then queues DealerLanguageList.
        ''' </summary>
        Public Overloads Sub DealerLanguageListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerLanguageListOperationCompleted Is Nothing) Then
                Me.DealerLanguageListOperationCompleted = AddressOf Me.OnDealerLanguageListOperationCompleted
            End If
            Me.InvokeAsync("DealerLanguageList", New Object() {strDealerCode}, Me.DealerLanguageListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DealerLanguageListCompleted only when someone is listening.
        ''' </summary>
        Private Sub OnDealerLanguageListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerLanguageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerLanguageListCompleted(Me, New DealerLanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save operation. It returns a Boolean reply, unlike TrackableFormatSave, which returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageTranslationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageTranslationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The DataSet is serialized with its schema and row states, so the request shows which
            ' rows were added, modified or deleted. Passing the result of GetChanges keeps the
            ' message to the changed rows only.
            Dim results() As Object = Me.Invoke("LanguageTranslationSave", New Object() {dsChanges, strDealerCode})
            ' In VB, CType(Nothing, Boolean) yields False, so a reply without a value reads the
            ' same as a save that reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completion handlers cannot link this save to the call
        ''' that started it.
        ''' </summary>
        Public Overloads Sub LanguageTranslationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.LanguageTranslationSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet reference is placed in the argument array and serialized when the request is
        ''' sent. Editing dsChanges before the call completes may change what goes out.
        ''' </summary>
        Public Overloads Sub LanguageTranslationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LanguageTranslationSaveOperationCompleted Is Nothing) Then
                Me.LanguageTranslationSaveOperationCompleted = AddressOf Me.OnLanguageTranslationSaveOperationCompleted
            End If
            ' Queues the save. The Boolean outcome comes back in
            ' LanguageTranslationSaveCompletedEventArgs, not from this sub.
            Me.InvokeAsync("LanguageTranslationSave", New Object() {dsChanges, strDealerCode}, Me.LanguageTranslationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed save completion args only if LanguageTranslationSaveCompleted has
        ''' subscribers.
        ''' </summary>
        Private Sub OnLanguageTranslationSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageTranslationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LanguageTranslationSaveCompleted(Me, New LanguageTranslationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP binding as the other saves here, under a separate SOAPAction, so the server
        ''' routes it to its own operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageResourceFileSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageResourceFileSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Sends the changed DataSet and the dealer code, in that order.
            Dim results() As Object = Me.Invoke("LanguageResourceFileSave", New Object() {dsChanges, strDealerCode})
            ' A missing reply value converts to False, the same as an explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LanguageResourceFileSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.LanguageResourceFileSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate on first use, then queues LanguageResourceFileSave.
        ''' </summary>
        Public Overloads Sub LanguageResourceFileSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LanguageResourceFileSaveOperationCompleted Is Nothing) Then
                Me.LanguageResourceFileSaveOperationCompleted = AddressOf Me.OnLanguageResourceFileSaveOperationCompleted
            End If
            Me.InvokeAsync("LanguageResourceFileSave", New Object() {dsChanges, strDealerCode}, Me.LanguageResourceFileSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LanguageResourceFileSaveCompleted with the base completion data wrapped in typed
        ''' args.
        ''' </summary>
        Private Sub OnLanguageResourceFileSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageResourceFileSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LanguageResourceFileSaveCompleted(Me, New LanguageResourceFileSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument list operation. iID and iAppID go out as integer elements named exactly
        ''' as the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageList(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument order must stay iID, iAppID, strDealerCode, because both integer
            ' parameters accept any Integer and a swap would not be caught at compile time.
            Dim results() As Object = Me.Invoke("LanguageList", New Object() {iID, iAppID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LanguageListAsync(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String)
            Me.LanguageListAsync(iID, iAppID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the synchronous LanguageList, with the cached delegate handling
        ''' completion.
        ''' </summary>
        Public Overloads Sub LanguageListAsync(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LanguageListOperationCompleted Is Nothing) Then
                Me.LanguageListOperationCompleted = AddressOf Me.OnLanguageListOperationCompleted
            End If
            Me.InvokeAsync("LanguageList", New Object() {iID, iAppID, strDealerCode}, Me.LanguageListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base results in LanguageListCompletedEventArgs when there are subscribers.
        ''' </summary>
        Private Sub OnLanguageListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LanguageListCompleted(Me, New LanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature as LanguageList but a distinct wire operation and SOAPAction, so the two
        ''' cannot be merged by changing only the name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageListWithoutFile", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageListWithoutFile(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name string picks the remote operation. Reusing "LanguageList" here
            ' would send the wrong SOAPAction.
            Dim results() As Object = Me.Invoke("LanguageListWithoutFile", New Object() {iID, iAppID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LanguageListWithoutFileAsync(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String)
            Me.LanguageListWithoutFileAsync(iID, iAppID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own delegate field, separate from LanguageList's, so completions of the two
        ''' operations raise different events.
        ''' </summary>
        Public Overloads Sub LanguageListWithoutFileAsync(ByVal iID As Integer, ByVal iAppID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LanguageListWithoutFileOperationCompleted Is Nothing) Then
                Me.LanguageListWithoutFileOperationCompleted = AddressOf Me.OnLanguageListWithoutFileOperationCompleted
            End If
            Me.InvokeAsync("LanguageListWithoutFile", New Object() {iID, iAppID, strDealerCode}, Me.LanguageListWithoutFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LanguageListWithoutFileCompleted only when handlers are attached.
        ''' </summary>
        Private Sub OnLanguageListWithoutFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageListWithoutFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LanguageListWithoutFileCompleted(Me, New LanguageListWithoutFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument variant: an integer ID and the dealer code, with no application ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ALLLanguageList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ALLLanguageList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Element names in the request are iID and strDealerCode, taken from the parameter
            ' names.
            Dim results() As Object = Me.Invoke("ALLLanguageList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ALLLanguageListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.ALLLanguageListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate on first use, then queues ALLLanguageList.
        ''' </summary>
        Public Overloads Sub ALLLanguageListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ALLLanguageListOperationCompleted Is Nothing) Then
                Me.ALLLanguageListOperationCompleted = AddressOf Me.OnALLLanguageListOperationCompleted
            End If
            Me.InvokeAsync("ALLLanguageList", New Object() {iID, strDealerCode}, Me.ALLLanguageListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped callback into ALLLanguageListCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnALLLanguageListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ALLLanguageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ALLLanguageListCompleted(Me, New ALLLanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves changes from a DataSet and reports the outcome as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' dsChanges goes first and the dealer code second, matching the parameter order.
            Dim results() As Object = Me.Invoke("LanguageSave", New Object() {dsChanges, strDealerCode})
            ' A missing reply value converts to False, so callers cannot tell "no answer" from
            ' "not saved".
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LanguageSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.LanguageSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues LanguageSave. The result arrives through LanguageSaveCompleted on the captured
        ''' synchronization context.
        ''' </summary>
        Public Overloads Sub LanguageSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LanguageSaveOperationCompleted Is Nothing) Then
                Me.LanguageSaveOperationCompleted = AddressOf Me.OnLanguageSaveOperationCompleted
            End If
            Me.InvokeAsync("LanguageSave", New Object() {dsChanges, strDealerCode}, Me.LanguageSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LanguageSaveCompleted only if someone has subscribed.
        ''' </summary>
        Private Sub OnLanguageSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LanguageSaveCompleted(Me, New LanguageSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists trackable formats filtered by the integer ID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableFormatList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatList(ByVal iTrackableFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the format ID and the dealer code, in parameter order.
            Dim results() As Object = Me.Invoke("TrackableFormatList", New Object() {iTrackableFormatID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub TrackableFormatListAsync(ByVal iTrackableFormatID As Integer, ByVal strDealerCode As String)
            Me.TrackableFormatListAsync(iTrackableFormatID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate on first use, then queues TrackableFormatList.
        ''' </summary>
        Public Overloads Sub TrackableFormatListAsync(ByVal iTrackableFormatID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableFormatListOperationCompleted Is Nothing) Then
                Me.TrackableFormatListOperationCompleted = AddressOf Me.OnTrackableFormatListOperationCompleted
            End If
            Me.InvokeAsync("TrackableFormatList", New Object() {iTrackableFormatID, strDealerCode}, Me.TrackableFormatListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base results in TrackableFormatListCompletedEventArgs when handlers are
        ''' attached.
        ''' </summary>
        Private Sub OnTrackableFormatListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableFormatListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableFormatListCompleted(Me, New TrackableFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' List operation whose only argument is the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-element argument array holding strDealerCode.
            Dim results() As Object = Me.Invoke("DataTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DataTypeListAsync(ByVal strDealerCode As String)
            Me.DataTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate on first use, then queues DataTypeList.
        ''' </summary>
        Public Overloads Sub DataTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DataTypeListOperationCompleted Is Nothing) Then
                Me.DataTypeListOperationCompleted = AddressOf Me.OnDataTypeListOperationCompleted
            End If
            Me.InvokeAsync("DataTypeList", New Object() {strDealerCode}, Me.DataTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DataTypeListCompleted only when there are subscribers.
        ''' </summary>
        Private Sub OnDataTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DataTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataTypeListCompleted(Me, New DataTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest operation here, taking twelve business arguments. DateBegin is serialized as
        ''' an XML dateTime and the rest are integers, except the trailing dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockAgeNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockAgeNotifications(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal SupplierID As Integer, ByVal DateBegin As Date, ByVal Type As Integer, ByVal RegionID As Integer, ByVal TrackableItemStatus As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The twelve values follow declaration order. Ten of them are Integer, so a swap
            ' between two IDs compiles silently and sends wrong filters. Keep the same order in
            ' both Async overloads.
            Dim results() As Object = Me.Invoke("StockAgeNotifications", New Object() {SiteID, LocationID, ProductCategoryID, DepartmentID, SupplierID, DateBegin, Type, RegionID, TrackableItemStatus, EmployeeID, ApplicationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve arguments unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub StockAgeNotificationsAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal SupplierID As Integer, ByVal DateBegin As Date, ByVal Type As Integer, ByVal RegionID As Integer, ByVal TrackableItemStatus As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            Me.StockAgeNotificationsAsync(SiteID, LocationID, ProductCategoryID, DepartmentID, SupplierID, DateBegin, Type, RegionID, TrackableItemStatus, EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes last, after the twelve business arguments. It is returned untouched in
        ''' StockAgeNotificationsCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub StockAgeNotificationsAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal SupplierID As Integer, ByVal DateBegin As Date, ByVal Type As Integer, ByVal RegionID As Integer, ByVal TrackableItemStatus As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockAgeNotificationsOperationCompleted Is Nothing) Then
                Me.StockAgeNotificationsOperationCompleted = AddressOf Me.OnStockAgeNotificationsOperationCompleted
            End If
            ' The array must match the one built in the synchronous StockAgeNotifications, element
            ' for element.
            Me.InvokeAsync("StockAgeNotifications", New Object() {SiteID, LocationID, ProductCategoryID, DepartmentID, SupplierID, DateBegin, Type, RegionID, TrackableItemStatus, EmployeeID, ApplicationID, strDealerCode}, Me.StockAgeNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in StockAgeNotificationsCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnStockAgeNotificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockAgeNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockAgeNotificationsCompleted(Me, New StockAgeNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save operation that returns a DataSet rather than a Boolean, unlike the other save calls
        ''' here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableFormatSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the changed DataSet and the dealer code, in parameter order.
            Dim results() As Object = Me.Invoke("TrackableFormatSave", New Object() {dsChanges, strDealerCode})
            ' The reply is cast to DataSet. A reply with no value gives Nothing, so callers must
            ' test for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub TrackableFormatSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.TrackableFormatSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other Async subs: cache the delegate once, then queue the save with its
        ''' userState.
        ''' </summary>
        Public Overloads Sub TrackableFormatSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' OnTrackableFormatSaveOperationCompleted is bound once and reused for every later
            ' call.
            If (Me.TrackableFormatSaveOperationCompleted Is Nothing) Then
                Me.TrackableFormatSaveOperationCompleted = AddressOf Me.OnTrackableFormatSaveOperationCompleted
            End If
            ' Returns at once. The DataSet reply is delivered through the cached delegate on the
            ' synchronization context captured at this call.
            Me.InvokeAsync("TrackableFormatSave", New Object() {dsChanges, strDealerCode}, Me.TrackableFormatSaveOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
