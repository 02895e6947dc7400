' Client-side proxy methods for SOAP operations on the wsMain service: campaign and call-list
' lookups, a communication-history save, and queries over built queries, each scoped by a dealer
' code. Most operations come as a set: a blocking function, two Async overloads and a private
' completion handler. The blocking function hands its arguments to the inherited Invoke and casts
' the reply. The Async overloads hand the same arguments to InvokeAsync with a cached callback
' delegate. When the reply arrives, that callback turns the framework's completion data into a
' typed event for whoever subscribed. Each operation has its own delegate field and event, so
' calls to different operations never share completion state.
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
        ''' The SOAP action is one string split across two lines, and it must match the service's
        ''' action exactly. Document/literal wrapped style puts the arguments inside an element
        ''' named after the operation, and each parameter name becomes the name of a child element.
        ''' So renaming a parameter here changes the message on the wire, not just the code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectListAdvancedAl"& _ 
            "locationDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProspectListAdvancedAllocationDetailList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The string passed to Invoke must match this function's name, because the protocol
            ' looks up the method's serialization metadata by that name. The array must list the
            ' arguments in the same order as the parameters.
            Dim results() As Object = Me.Invoke("CampaignProspectListAdvancedAllocationDetailList", New Object() {CampaignID, strDealerCode})
            ' Element 0 of the results array is always the operation's return value. If the
            ' response carries no DataSet, CType of Nothing yields Nothing rather than throwing,
            ' so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the completed event reports a
        ''' UserState of Nothing.
        ''' </summary>
        Public Overloads Sub CampaignProspectListAdvancedAllocationDetailListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.CampaignProspectListAdvancedAllocationDetailListAsync(CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignProspectListAdvancedAllocationDetailListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and stored, so every later async call
            ' for this operation reuses the same delegate instead of allocating a new one.
            If (Me.CampaignProspectListAdvancedAllocationDetailListOperationCompleted Is Nothing) Then
                Me.CampaignProspectListAdvancedAllocationDetailListOperationCompleted = AddressOf Me.OnCampaignProspectListAdvancedAllocationDetailListOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply is handled later by the callback.
            ' userState comes back unchanged in the completion args, and CancelAsync also takes it
            ' as its key, so a caller with several calls in flight should pass a distinct object
            ' for each.
            Me.InvokeAsync("CampaignProspectListAdvancedAllocationDetailList", New Object() {CampaignID, strDealerCode}, Me.CampaignProspectListAdvancedAllocationDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignProspectListAdvancedAllocationDetailListOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the hidden backing delegate that VB creates for the
            ' event. If no handler is attached it is Nothing, and the cast and allocation of event
            ' args are skipped altogether.
            If (Not (Me.CampaignProspectListAdvancedAllocationDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper gets the raw results array plus Error, Cancelled and UserState. A
                ' handler should check Error and Cancelled before reading the result, because a
                ' failed or cancelled call has no usable results.
                RaiseEvent CampaignProspectListAdvancedAllocationDetailListCompleted(Me, New CampaignProspectListAdvancedAllocationDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation returns raw bytes sent as base64 text in the response element. It also
        ''' has two ByRef parameters, bUnallocated and intRecordCount, which the service both reads
        ''' and writes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignLookUpList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignLookUpList(ByVal CampaignID As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByRef bUnallocated As Boolean, ByRef intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The ByRef values are placed in the request like any other argument, so their
            ' incoming values reach the service as inputs. The seventeen-item array must follow
            ' the parameter order exactly, or values land in the wrong elements.
            Dim results() As Object = Me.Invoke("CampaignLookUpList", New Object() {CampaignID, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode})
            ' Values written back by the service follow the return value in the results array, in
            ' the order the ByRef parameters are declared. For example, a reply of {bytes, True,
            ' 250} sets bUnallocated to True and intRecordCount to 250, and the function returns
            ' the bytes.
            bUnallocated = CType(results(1),Boolean)
            intRecordCount = CType(results(2),Integer)
            ' The byte array is returned as delivered. Reading it into something usable is up to
            ' the caller, and a missing element gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The async overloads take bUnallocated and intRecordCount ByVal, because a ByRef argument
        ''' cannot be updated after the method has returned. These values are only sent, and the
        ''' caller's variables are never changed.
        ''' </summary>
        Public Overloads Sub CampaignLookUpListAsync(ByVal CampaignID As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String)
            Me.CampaignLookUpListAsync(CampaignID, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignLookUpListAsync(ByVal CampaignID As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignLookUpListOperationCompleted Is Nothing) Then
                Me.CampaignLookUpListOperationCompleted = AddressOf Me.OnCampaignLookUpListOperationCompleted
            End If
            ' The values the service writes back for bUnallocated and intRecordCount, along with
            ' the byte result, are only available through invokeArgs.Results, which the completion
            ' handler passes to the event args.
            Me.InvokeAsync("CampaignLookUpList", New Object() {CampaignID, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode}, Me.CampaignLookUpListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignLookUpListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignLookUpListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Same dispatch as the other operations: the event is raised only when at least
                ' one handler is subscribed, and a failure shows up in Error rather than as a
                ' thrown exception.
                RaiseEvent CampaignLookUpListCompleted(Me, New CampaignLookUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignChannelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignChannelList(ByVal CampaignChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two-argument shape as the other list operations: an ID that selects which
            ' records to return, plus the dealer code that every call in this class sends last.
            Dim results() As Object = Me.Invoke("CampaignChannelList", New Object() {CampaignChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignChannelListAsync(ByVal CampaignChannelID As Integer, ByVal strDealerCode As String)
            Me.CampaignChannelListAsync(CampaignChannelID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation keeps its own callback field. A CampaignChannelList call therefore
        ''' completes through its own handler and raises only CampaignChannelListCompleted, even
        ''' when calls to other operations are pending.
        ''' </summary>
        Public Overloads Sub CampaignChannelListAsync(ByVal CampaignChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignChannelListOperationCompleted Is Nothing) Then
                Me.CampaignChannelListOperationCompleted = AddressOf Me.OnCampaignChannelListOperationCompleted
            End If
            Me.InvokeAsync("CampaignChannelList", New Object() {CampaignChannelID, strDealerCode}, Me.CampaignChannelListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignChannelListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignChannelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignChannelListCompleted(Me, New CampaignChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignStatusList(ByVal CampaignStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A SOAP fault from the service surfaces here as an exception thrown by Invoke, so the
            ' cast on the next line runs only when a reply was received.
            Dim results() As Object = Me.Invoke("CampaignStatusList", New Object() {CampaignStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignStatusListAsync(ByVal CampaignStatusID As Integer, ByVal strDealerCode As String)
            Me.CampaignStatusListAsync(CampaignStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignStatusListAsync(ByVal CampaignStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation is not synchronized. Two threads starting the first call together may
            ' both assign the field, but both assign an equivalent delegate to the same handler.
            If (Me.CampaignStatusListOperationCompleted Is Nothing) Then
                Me.CampaignStatusListOperationCompleted = AddressOf Me.OnCampaignStatusListOperationCompleted
            End If
            Me.InvokeAsync("CampaignStatusList", New Object() {CampaignStatusID, strDealerCode}, Me.CampaignStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignStatusListCompleted(Me, New CampaignStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallListAllocationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallListAllocationList(ByVal CallListAllocationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The results array has a single element because this operation has no ByRef
            ' parameters.
            Dim results() As Object = Me.Invoke("CallListAllocationList", New Object() {CallListAllocationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CallListAllocationListAsync(ByVal CallListAllocationID As Integer, ByVal strDealerCode As String)
            Me.CallListAllocationListAsync(CallListAllocationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CallListAllocationListAsync(ByVal CallListAllocationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallListAllocationListOperationCompleted Is Nothing) Then
                Me.CallListAllocationListOperationCompleted = AddressOf Me.OnCallListAllocationListOperationCompleted
            End If
            ' The same argument order as the blocking call is needed, because both paths serialize
            ' against the same method metadata.
            Me.InvokeAsync("CallListAllocationList", New Object() {CallListAllocationID, strDealerCode}, Me.CallListAllocationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallListAllocationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallListAllocationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallListAllocationListCompleted(Me, New CallListAllocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallListAllocationOptionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallListAllocationOptionList(ByVal CallListAllocationOptionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Integer IDs always go on the wire as values; they are never Nothing. Whether a
            ' particular value such as 0 means something special depends on the service alone.
            Dim results() As Object = Me.Invoke("CallListAllocationOptionList", New Object() {CallListAllocationOptionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CallListAllocationOptionListAsync(ByVal CallListAllocationOptionID As Integer, ByVal strDealerCode As String)
            Me.CallListAllocationOptionListAsync(CallListAllocationOptionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CallListAllocationOptionListAsync(ByVal CallListAllocationOptionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallListAllocationOptionListOperationCompleted Is Nothing) Then
                Me.CallListAllocationOptionListOperationCompleted = AddressOf Me.OnCallListAllocationOptionListOperationCompleted
            End If
            ' The completed event is raised through the synchronization context captured when
            ' InvokeAsync is called. Handlers attached from a UI thread therefore run on that
            ' thread.
            Me.InvokeAsync("CallListAllocationOptionList", New Object() {CallListAllocationOptionID, strDealerCode}, Me.CallListAllocationOptionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallListAllocationOptionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallListAllocationOptionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallListAllocationOptionListCompleted(Me, New CallListAllocationOptionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A long action string split with line continuation: the two parts join with nothing in
        ''' between, so spaces added at the break would change the action and the service would no
        ''' longer recognise the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AllocationOptionListForOriginating"& _ 
            "SiteAndAccountManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllocationOptionListForOriginatingSiteAndAccountManager(ByVal CampaignID As Integer, ByVal AllocationType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three arguments in this order: CampaignID, AllocationType, then the dealer code.
            ' Swapping the two integers would still compile and be sent, but the service would
            ' read them under the wrong element names.
            Dim results() As Object = Me.Invoke("AllocationOptionListForOriginatingSiteAndAccountManager", New Object() {CampaignID, AllocationType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AllocationOptionListForOriginatingSiteAndAccountManagerAsync(ByVal CampaignID As Integer, ByVal AllocationType As Integer, ByVal strDealerCode As String)
            Me.AllocationOptionListForOriginatingSiteAndAccountManagerAsync(CampaignID, AllocationType, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AllocationOptionListForOriginatingSiteAndAccountManagerAsync(ByVal CampaignID As Integer, ByVal AllocationType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted Is Nothing) Then
                Me.AllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted = AddressOf Me.OnAllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted
            End If
            ' The async path sends the same three-element array as the blocking call, so both must
            ' be edited together if the parameter list changes.
            Me.InvokeAsync("AllocationOptionListForOriginatingSiteAndAccountManager", New Object() {CampaignID, AllocationType, strDealerCode}, Me.AllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted, userState)
        End Sub
        
        Private Sub OnAllocationOptionListForOriginatingSiteAndAccountManagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllocationOptionListForOriginatingSiteAndAccountManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AllocationOptionListForOriginatingSiteAndAccountManagerCompleted(Me, New AllocationOptionListForOriginatingSiteAndAccountManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignAttachmentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignAttachmentList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns a DataSet keyed by campaign, like the allocation-detail and
            ' built-query-by-campaign operations in this class.
            Dim results() As Object = Me.Invoke("CampaignAttachmentList", New Object() {CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignAttachmentListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.CampaignAttachmentListAsync(CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignAttachmentListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignAttachmentListOperationCompleted Is Nothing) Then
                Me.CampaignAttachmentListOperationCompleted = AddressOf Me.OnCampaignAttachmentListOperationCompleted
            End If
            Me.InvokeAsync("CampaignAttachmentList", New Object() {CampaignID, strDealerCode}, Me.CampaignAttachmentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignAttachmentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignAttachmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignAttachmentListCompleted(Me, New CampaignAttachmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that sends a DataSet and gets back an Integer. Its action string
        ''' is also split across two lines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCommunicationHistoryForMarketi"& _ 
            "ngCampaign", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCommunicationHistoryForMarketingCampaign(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' A DataSet argument is serialized with its schema as a diffgram, so row states and
            ' original values travel to the service, not just the current rows.
            Dim results() As Object = Me.Invoke("SaveCommunicationHistoryForMarketingCampaign", New Object() {dsChanges, strDealerCode})
            ' The Integer comes from element 0. CType unboxes it, and a reply with no value gives
            ' 0 rather than Nothing, so callers cannot tell a missing result from a real 0 here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SaveCommunicationHistoryForMarketingCampaignAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveCommunicationHistoryForMarketingCampaignAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCommunicationHistoryForMarketingCampaignAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCommunicationHistoryForMarketingCampaignOperationCompleted Is Nothing) Then
                Me.SaveCommunicationHistoryForMarketingCampaignOperationCompleted = AddressOf Me.OnSaveCommunicationHistoryForMarketingCampaignOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent, so changes the caller makes to
            ' it before the send may be included. Leave it unchanged until completion.
            Me.InvokeAsync("SaveCommunicationHistoryForMarketingCampaign", New Object() {dsChanges, strDealerCode}, Me.SaveCommunicationHistoryForMarketingCampaignOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCommunicationHistoryForMarketingCampaignOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCommunicationHistoryForMarketingCampaignCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw results array, and the Integer result sits at
                ' element 0 there as well.
                RaiseEvent SaveCommunicationHistoryForMarketingCampaignCompleted(Me, New SaveCommunicationHistoryForMarketingCampaignCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuiltQueryList(ByVal strQueryName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Looks up built queries by name, where the next two operations look them up by
            ' numeric ID and by campaign. All three return a DataSet.
            Dim results() As Object = Me.Invoke("BuiltQueryList", New Object() {strQueryName, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub BuiltQueryListAsync(ByVal strQueryName As String, ByVal strDealerCode As String)
            Me.BuiltQueryListAsync(strQueryName, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BuiltQueryListAsync(ByVal strQueryName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy, cached callback pattern as every other operation: one delegate per
            ' operation, created on the first async call.
            If (Me.BuiltQueryListOperationCompleted Is Nothing) Then
                Me.BuiltQueryListOperationCompleted = AddressOf Me.OnBuiltQueryListOperationCompleted
            End If
            Me.InvokeAsync("BuiltQueryList", New Object() {strQueryName, strDealerCode}, Me.BuiltQueryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuiltQueryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuiltQueryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuiltQueryListCompleted(Me, New BuiltQueryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryListById", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuiltQueryListById(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The ID is sent as a plain integer element, and any matching is done by the service.
            ' The proxy only passes the value through and casts the DataSet that comes back.
            Dim results() As Object = Me.Invoke("BuiltQueryListById", New Object() {intBuiltQueryId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub BuiltQueryListByIdAsync(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String)
            Me.BuiltQueryListByIdAsync(intBuiltQueryId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BuiltQueryListByIdAsync(ByVal intBuiltQueryId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BuiltQueryListByIdOperationCompleted Is Nothing) Then
                Me.BuiltQueryListByIdOperationCompleted = AddressOf Me.OnBuiltQueryListByIdOperationCompleted
            End If
            ' Completion goes through OnBuiltQueryListByIdOperationCompleted, which wraps the
            ' results in BuiltQueryListByIdCompletedEventArgs.
            Me.InvokeAsync("BuiltQueryListById", New Object() {intBuiltQueryId, strDealerCode}, Me.BuiltQueryListByIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuiltQueryListByIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuiltQueryListByIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuiltQueryListByIdCompleted(Me, New BuiltQueryListByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BuiltQueryListByCampaignId", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuiltQueryListByCampaignId(ByVal intCampaignId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as CampaignAttachmentList (a campaign ID plus the dealer code),
            ' with a different operation name and action.
            Dim results() As Object = Me.Invoke("BuiltQueryListByCampaignId", New Object() {intCampaignId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub BuiltQueryListByCampaignIdAsync(ByVal intCampaignId As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, so a caller issuing several of these at once should use
            ' the three-argument overload with distinct state objects.
            Me.BuiltQueryListByCampaignIdAsync(intCampaignId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BuiltQueryListByCampaignIdAsync(ByVal intCampaignId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BuiltQueryListByCampaignIdOperationCompleted Is Nothing) Then
                ' The delegate is bound to OnBuiltQueryListByCampaignIdOperationCompleted, which
                ' follows the same handler pattern as the other operations.
                Me.BuiltQueryListByCampaignIdOperationCompleted = AddressOf Me.OnBuiltQueryListByCampaignIdOperationCompleted
            End If
            ' The async overload sends the same argument array as the blocking function, and its
            ' result reaches the caller only through the callback stored in
            ' BuiltQueryListByCampaignIdOperationCompleted.
            Me.InvokeAsync("BuiltQueryListByCampaignId", New Object() {intCampaignId, strDealerCode}, Me.BuiltQueryListByCampaignIdOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
