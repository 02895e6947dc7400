' Client-side SOAP proxy methods that send lead-import, duplicate-handling, campaign, timeout,
' sale-order and self-invoice calls to the wsMain web service through the base
' SoapHttpClientProtocol. Most operations follow the same three-part path. A synchronous method
' packs its arguments into an object array in parameter order, calls Invoke and casts element 0 of
' the reply. A pair of Async overloads lazily binds a cached completion callback field and calls
' InvokeAsync, and a private On...OperationCompleted handler turns the InvokeCompletedEventArgs
' into a typed event. The callback fields and events are per-instance state shared by every async
' call of the same operation.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the insert operation. Unlike the other handlers here, it raises a
        ''' plain AsyncCompletedEventArgs, so subscribers receive only the error, the cancellation
        ''' flag and the user state, with no returned value.
        ''' </summary>
        Private Sub OnLeadImportFieldConfigurationDetailInsertOperationCompleted(ByVal arg As Object)
            ' LeadImportFieldConfigurationDetailInsertCompletedEvent is the backing delegate VB
            ' generates for the event. When it is Nothing nobody is listening, so the event
            ' arguments are never built.
            If (Not (Me.LeadImportFieldConfigurationDetailInsertCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands the callback a plain Object, and the cast recovers the
                ' InvokeCompletedEventArgs it actually passes. A failed or cancelled call arrives
                ' here with Error or Cancelled set rather than as a thrown exception.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadImportFieldConfigurationDetailInsertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the wrapped, literal request and response
        ''' elements in the wsMain namespace. Changing this attribute changes what goes on the wire,
        ''' so it must stay in step with the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportFieldConfigurationDetailList(ByVal intLeadImportFieldConfigurationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke writes the arguments as child elements in array order, so the array must list
            ' them exactly as the parameters are declared. A SOAP fault from the service surfaces
            ' here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("LeadImportFieldConfigurationDetailList", New Object() {intLeadImportFieldConfigurationID, strDealerCode})
            ' Invoke returns the return value first, followed by any out values, so element 0 is
            ' the DataSet the service sent back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LeadImportFieldConfigurationDetailListAsync(ByVal intLeadImportFieldConfigurationID As Integer, ByVal strDealerCode As String)
            ' The short overload passes Nothing as user state. Callers that start several
            ' concurrent calls should use the three-argument form so the completions can be told
            ' apart.
            Me.LeadImportFieldConfigurationDetailListAsync(intLeadImportFieldConfigurationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadImportFieldConfigurationDetailListAsync(ByVal intLeadImportFieldConfigurationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance on first use and reused by
            ' every later call of this operation.
            If (Me.LeadImportFieldConfigurationDetailListOperationCompleted Is Nothing) Then
                Me.LeadImportFieldConfigurationDetailListOperationCompleted = AddressOf Me.OnLeadImportFieldConfigurationDetailListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the cached callback runs
            ' through the synchronization context captured at this call, and userState comes back
            ' untouched in the completion arguments.
            Me.InvokeAsync("LeadImportFieldConfigurationDetailList", New Object() {intLeadImportFieldConfigurationID, strDealerCode}, Me.LeadImportFieldConfigurationDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportFieldConfigurationDetailListOperationCompleted(ByVal arg As Object)
            ' The same listener check as the insert handler applies here: without subscribers the
            ' reply is dropped without allocating event arguments.
            If (Not (Me.LeadImportFieldConfigurationDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Here the typed arguments also receive invokeArgs.Results, whose element 0 is the
                ' DataSet, so a subscriber can read the list as well as the error and cancellation
                ' state.
                RaiseEvent LeadImportFieldConfigurationDetailListCompleted(Me, New LeadImportFieldConfigurationDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Marked base64Binary, the Byte() return travels as base64 text inside the response
        ''' element, and the serializer decodes it back into bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportList(ByVal LeadImportId As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' LeadImportId goes first and strDealerCode second, matching the order of the
            ' request's child elements.
            Dim results() As Object = Me.Invoke("LeadImportList", New Object() {LeadImportId, strDealerCode})
            ' The bytes are handed back as an opaque payload; nothing in the proxy interprets
            ' them, so decoding is left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub LeadImportListAsync(ByVal LeadImportId As Integer, ByVal strDealerCode As String)
            ' The default user state is Nothing, so overlapping LeadImportList calls started
            ' through this overload cannot be distinguished in their completions.
            Me.LeadImportListAsync(LeadImportId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadImportListAsync(ByVal LeadImportId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completions for LeadImportList are
            ' routed only to its own handler, even when other operations are in flight.
            If (Me.LeadImportListOperationCompleted Is Nothing) Then
                Me.LeadImportListOperationCompleted = AddressOf Me.OnLeadImportListOperationCompleted
            End If
            ' The argument array here must match the synchronous LeadImportList exactly, since
            ' both build the same request message.
            Me.InvokeAsync("LeadImportList", New Object() {LeadImportId, strDealerCode}, Me.LeadImportListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadImportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LeadImportListCompletedEventArgs receives the whole Results array, and its first
                ' element is the Byte() payload.
                RaiseEvent LeadImportListCompleted(Me, New LeadImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' The DataSet is serialized into the request body together with the dealer code. The
            ' reply carries a single Integer, which the cast in the next line unboxes.
            Dim results() As Object = Me.Invoke("LeadImportSave", New Object() {dsSource, strDealerCode})
            ' Element 0 is the Integer result of the save; CType unboxes it from the Object array.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub LeadImportSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' This overload forwards with a Nothing user state, as the other short overloads do.
            Me.LeadImportSaveAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadImportSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadImportSaveOperationCompleted Is Nothing) Then
                ' The callback is bound lazily, so a proxy that never saves asynchronously never
                ' allocates this delegate.
                Me.LeadImportSaveOperationCompleted = AddressOf Me.OnLeadImportSaveOperationCompleted
            End If
            ' Each call sends the DataSet as it is at the moment of the call; the caller should
            ' not change it until the request has been written.
            Me.InvokeAsync("LeadImportSave", New Object() {dsSource, strDealerCode}, Me.LeadImportSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadImportSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result reaches subscribers through LeadImportSaveCompletedEventArgs,
                ' built from element 0 of Results.
                RaiseEvent LeadImportSaveCompleted(Me, New LeadImportSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportDetailList(ByVal LeadImportId As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This call has the same shape as LeadImportList, with a different action, and returns
            ' a base64-decoded byte payload for the given import id.
            Dim results() As Object = Me.Invoke("LeadImportDetailList", New Object() {LeadImportId, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub LeadImportDetailListAsync(ByVal LeadImportId As Integer, ByVal strDealerCode As String)
            Me.LeadImportDetailListAsync(LeadImportId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadImportDetailListAsync(ByVal LeadImportId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadImportDetailListOperationCompleted Is Nothing) Then
                ' The per-operation callback field is bound here on first use and reused
                ' afterwards.
                Me.LeadImportDetailListOperationCompleted = AddressOf Me.OnLeadImportDetailListOperationCompleted
            End If
            ' The async request uses the same two arguments in the same order as the synchronous
            ' LeadImportDetailList.
            Me.InvokeAsync("LeadImportDetailList", New Object() {LeadImportId, strDealerCode}, Me.LeadImportDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadImportDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged, so the subscriber
                ' is responsible for checking Error before using the result.
                RaiseEvent LeadImportDetailListCompleted(Me, New LeadImportDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arrSource and the return value carry the base64Binary data type, so the byte
        ''' payload is encoded on the way out and decoded on the way back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportDetailSave(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrSource() As Byte, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The byte array is sent as the first element and the dealer code as the second,
            ' mirroring the parameter list.
            Dim results() As Object = Me.Invoke("LeadImportDetailSave", New Object() {arrSource, strDealerCode})
            ' The reply is another byte array; whether it echoes or replaces arrSource is up to
            ' the service.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub LeadImportDetailSaveAsync(ByVal arrSource() As Byte, ByVal strDealerCode As String)
            Me.LeadImportDetailSaveAsync(arrSource, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub LeadImportDetailSaveAsync(ByVal arrSource() As Byte, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadImportDetailSaveOperationCompleted Is Nothing) Then
                ' The callback is created once per instance, so repeated saves share one delegate.
                Me.LeadImportDetailSaveOperationCompleted = AddressOf Me.OnLeadImportDetailSaveOperationCompleted
            End If
            ' arrSource is captured by reference in the argument array until serialization, so
            ' changing it right after this call can affect what is sent.
            Me.InvokeAsync("LeadImportDetailSave", New Object() {arrSource, strDealerCode}, Me.LeadImportDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportDetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadImportDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte result of the save is exposed through
                ' LeadImportDetailSaveCompletedEventArgs.
                RaiseEvent LeadImportDetailSaveCompleted(Me, New LeadImportDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportedLeadDetailSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportedLeadDetailSearch(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The four values are sent in the order Name, intLeadImportID, PostCode,
            ' strDealerCode. Swapping Name and PostCode in this array would still compile, since
            ' both are String, but each value would go out under the other's element.
            Dim results() As Object = Me.Invoke("ImportedLeadDetailSearch", New Object() {Name, intLeadImportID, PostCode, strDealerCode})
            ' Element 0 holds the decoded bytes of the search result.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ImportedLeadDetailSearchAsync(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String)
            ' This overload forwards all four search values unchanged and supplies Nothing as the
            ' user state.
            Me.ImportedLeadDetailSearchAsync(Name, intLeadImportID, PostCode, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ImportedLeadDetailSearchAsync(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ImportedLeadDetailSearchOperationCompleted Is Nothing) Then
                Me.ImportedLeadDetailSearchOperationCompleted = AddressOf Me.OnImportedLeadDetailSearchOperationCompleted
            End If
            ' The async request must list the arguments in the same order as the synchronous
            ' search, because both fill the same request elements.
            Me.InvokeAsync("ImportedLeadDetailSearch", New Object() {Name, intLeadImportID, PostCode, strDealerCode}, Me.ImportedLeadDetailSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportedLeadDetailSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportedLeadDetailSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Search results reach subscribers as the first element of Results, wrapped in
                ' ImportedLeadDetailSearchCompletedEventArgs.
                RaiseEvent ImportedLeadDetailSearchCompleted(Me, New ImportedLeadDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessSuspectedDuplicateAction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessSuspectedDuplicateAction(ByVal dsSource As System.Data.DataSet, ByVal intImportAction As Integer, ByVal bUpdateLeadSource As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet, the Integer action code, the Boolean flag and the dealer code are
            ' serialized in that order, and the service's answer comes back as a DataSet in
            ' element 0.
            Dim results() As Object = Me.Invoke("ProcessSuspectedDuplicateAction", New Object() {dsSource, intImportAction, bUpdateLeadSource, strDealerCode})
            ' The cast assumes the reply deserialized as a DataSet; a fault would already have
            ' thrown inside Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProcessSuspectedDuplicateActionAsync(ByVal dsSource As System.Data.DataSet, ByVal intImportAction As Integer, ByVal bUpdateLeadSource As Boolean, ByVal strDealerCode As String)
            ' The short overload keeps the same argument order and adds a Nothing user state.
            Me.ProcessSuspectedDuplicateActionAsync(dsSource, intImportAction, bUpdateLeadSource, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProcessSuspectedDuplicateActionAsync(ByVal dsSource As System.Data.DataSet, ByVal intImportAction As Integer, ByVal bUpdateLeadSource As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProcessSuspectedDuplicateActionOperationCompleted Is Nothing) Then
                ' The callback is bound on the first asynchronous call and reused for every later
                ' one on this proxy.
                Me.ProcessSuspectedDuplicateActionOperationCompleted = AddressOf Me.OnProcessSuspectedDuplicateActionOperationCompleted
            End If
            ' intImportAction and bUpdateLeadSource are value types, so they are boxed into the
            ' argument array.
            Me.InvokeAsync("ProcessSuspectedDuplicateAction", New Object() {dsSource, intImportAction, bUpdateLeadSource, strDealerCode}, Me.ProcessSuspectedDuplicateActionOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessSuspectedDuplicateActionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProcessSuspectedDuplicateActionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet returned by the service is the first element of the Results passed
                ' to the typed event args.
                RaiseEvent ProcessSuspectedDuplicateActionCompleted(Me, New ProcessSuspectedDuplicateActionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProspectDuplicatePreviewList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProspectDuplicatePreviewList(ByVal dsLeads As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The leads DataSet is sent with the dealer code, and the preview comes back as a
            ' separate DataSet rather than as a change to dsLeads.
            Dim results() As Object = Me.Invoke("ProspectDuplicatePreviewList", New Object() {dsLeads, strDealerCode})
            ' Element 0 is the preview DataSet produced by the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProspectDuplicatePreviewListAsync(ByVal dsLeads As System.Data.DataSet, ByVal strDealerCode As String)
            ' Nothing is used as user state, so only one outstanding preview call can be told
            ' apart by a subscriber.
            Me.ProspectDuplicatePreviewListAsync(dsLeads, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProspectDuplicatePreviewListAsync(ByVal dsLeads As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProspectDuplicatePreviewListOperationCompleted Is Nothing) Then
                ' Per-operation callback field, assigned lazily so it exists only after the first
                ' async preview call.
                Me.ProspectDuplicatePreviewListOperationCompleted = AddressOf Me.OnProspectDuplicatePreviewListOperationCompleted
            End If
            ' The request matches the synchronous preview call element for element.
            Me.InvokeAsync("ProspectDuplicatePreviewList", New Object() {dsLeads, strDealerCode}, Me.ProspectDuplicatePreviewListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProspectDuplicatePreviewListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProspectDuplicatePreviewListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the preview DataSet from the typed args built from Results.
                RaiseEvent ProspectDuplicatePreviewListCompleted(Me, New ProspectDuplicatePreviewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignReAssignOptionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignReAssignOptionList(ByVal intCampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The campaign id and dealer code are sent in that order, and a DataSet of options
            ' comes back in element 0.
            Dim results() As Object = Me.Invoke("CampaignReAssignOptionList", New Object() {intCampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignReAssignOptionListAsync(ByVal intCampaignID As Integer, ByVal strDealerCode As String)
            ' This overload forwards with a Nothing user state.
            Me.CampaignReAssignOptionListAsync(intCampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignReAssignOptionListAsync(ByVal intCampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignReAssignOptionListOperationCompleted Is Nothing) Then
                ' The callback is created on first use and cached on the instance.
                Me.CampaignReAssignOptionListOperationCompleted = AddressOf Me.OnCampaignReAssignOptionListOperationCompleted
            End If
            ' InvokeAsync reuses the cached callback, so every campaign option reply goes through
            ' OnCampaignReAssignOptionListOperationCompleted.
            Me.InvokeAsync("CampaignReAssignOptionList", New Object() {intCampaignID, strDealerCode}, Me.CampaignReAssignOptionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignReAssignOptionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignReAssignOptionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The options DataSet is passed through as the first element of Results.
                RaiseEvent CampaignReAssignOptionListCompleted(Me, New CampaignReAssignOptionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetServiceTimeout", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServiceTimeout() As Integer
            ' New Object(-1) {} declares an array whose upper bound is -1, which means zero
            ' elements, so the request element carries no children.
            Dim results() As Object = Me.Invoke("GetServiceTimeout", New Object(-1) {})
            ' The service's Integer reply is unboxed from element 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetServiceTimeoutAsync()
            ' With no request arguments, the only thing this overload supplies is the Nothing user
            ' state.
            Me.GetServiceTimeoutAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetServiceTimeoutAsync(ByVal userState As Object)
            If (Me.GetServiceTimeoutOperationCompleted Is Nothing) Then
                ' The callback is bound lazily, as for every other operation.
                Me.GetServiceTimeoutOperationCompleted = AddressOf Me.OnGetServiceTimeoutOperationCompleted
            End If
            ' The async request also sends an empty argument array, matching the synchronous
            ' GetServiceTimeout.
            Me.InvokeAsync("GetServiceTimeout", New Object(-1) {}, Me.GetServiceTimeoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServiceTimeoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServiceTimeoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer timeout reaches subscribers through
                ' GetServiceTimeoutCompletedEventArgs.
                RaiseEvent GetServiceTimeoutCompleted(Me, New GetServiceTimeoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetExternalServiceTimeout", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExternalServiceTimeout() As Integer
            ' This call has no arguments, like GetServiceTimeout, and asks a different action for
            ' its own Integer value.
            Dim results() As Object = Me.Invoke("GetExternalServiceTimeout", New Object(-1) {})
            ' Element 0 is unboxed to Integer.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetExternalServiceTimeoutAsync()
            ' This overload forwards with Nothing as user state.
            Me.GetExternalServiceTimeoutAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetExternalServiceTimeoutAsync(ByVal userState As Object)
            If (Me.GetExternalServiceTimeoutOperationCompleted Is Nothing) Then
                ' The per-operation callback is cached after the first async call.
                Me.GetExternalServiceTimeoutOperationCompleted = AddressOf Me.OnGetExternalServiceTimeoutOperationCompleted
            End If
            ' The empty argument array matches the synchronous call.
            Me.InvokeAsync("GetExternalServiceTimeout", New Object(-1) {}, Me.GetExternalServiceTimeoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExternalServiceTimeoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExternalServiceTimeoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is exposed to subscribers through the Results array in the typed
                ' args.
                RaiseEvent GetExternalServiceTimeoutCompleted(Me, New GetExternalServiceTimeoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderCancelList(ByVal SupplierID As Integer, ByVal opt As Integer, ByVal fromdate As Date, ByVal Todate As Date, ByVal Ref As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values are sent in the order SupplierID, opt, fromdate, Todate, Ref,
            ' strDealerCode. fromdate and Todate share a type, so the compiler cannot catch them
            ' being swapped in this array.
            Dim results() As Object = Me.Invoke("SaleOrderCancelList", New Object() {SupplierID, opt, fromdate, Todate, Ref, strDealerCode})
            ' The cancelled-order list comes back as a DataSet in element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderCancelListAsync(ByVal SupplierID As Integer, ByVal opt As Integer, ByVal fromdate As Date, ByVal Todate As Date, ByVal Ref As String, ByVal strDealerCode As String)
            ' This overload passes all six values on unchanged and adds a Nothing user state.
            Me.SaleOrderCancelListAsync(SupplierID, opt, fromdate, Todate, Ref, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderCancelListAsync(ByVal SupplierID As Integer, ByVal opt As Integer, ByVal fromdate As Date, ByVal Todate As Date, ByVal Ref As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderCancelListOperationCompleted Is Nothing) Then
                ' The callback delegate is bound once per instance on the first async call.
                Me.SaleOrderCancelListOperationCompleted = AddressOf Me.OnSaleOrderCancelListOperationCompleted
            End If
            ' The argument order must match the synchronous SaleOrderCancelList, because both fill
            ' the same request elements.
            Me.InvokeAsync("SaleOrderCancelList", New Object() {SupplierID, opt, fromdate, Todate, Ref, strDealerCode}, Me.SaleOrderCancelListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderCancelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderCancelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result is handed to subscribers inside
                ' SaleOrderCancelListCompletedEventArgs.
                RaiseEvent SaleOrderCancelListCompleted(Me, New SaleOrderCancelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overloads marks this as one of several SearchSelfInvoicesForPeriod members. The
        ''' attribute gives this overload its own action, request element
        ''' SearchSelfInvoicesForPeriodWithRange and response element
        ''' SearchSelfInvoicesForPeriodWithRangeResponse, so it shares a VB name with the others
        ''' while reaching a separately named service method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriodWithRange", RequestElementName:="SearchSelfInvoicesForPeriodWithRange", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SearchSelfInvoicesForPeriodWithRangeResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SearchSelfInvoicesForPeriod(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean, ByVal strGreaterThan As String, ByVal strLessThan As String) As <System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForPeriodWithRangeResult", DataType:="base64Binary")> Byte()
            ' Nine arguments are packed in declaration order, with strGreaterThan and strLessThan
            ' last. The string given to Invoke is the VB method name, while the element names on
            ' the wire come from the attribute above.
            Dim results() As Object = Me.Invoke("SearchSelfInvoicesForPeriod", New Object() {strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables, strGreaterThan, strLessThan})
            ' The reply element is named SearchSelfInvoicesForPeriodWithRangeResult by the
            ' return-value XmlElementAttribute and holds base64 bytes, which are returned here
            ' without further decoding.
            Return CType(results(0),Byte())
        End Function
          
    End Class
    
End Namespace
