' Acts as a SOAP client for the remote wsMain service, covering prospect list saving and querying,
' status and type lookups, pending call notifications, unallocated renewals and job scheduling.
' Each operation has a blocking function that passes its arguments to Invoke in declaration order
' and unpacks the returned object array, plus two async overloads where the shorter one forwards a
' Nothing user state. The async path hands InvokeAsync a SendOrPostCallback kept in a
' per-operation field that is created on first use, and that callback re-raises the framework's
' InvokeCompletedEventArgs as an operation-specific Completed event. Handlers must be attached
' before an async call completes, because a completion with no subscriber is discarded. Option
' Strict Off lets implicit narrowing and late binding compile in this part of the class; the
' result casts here use explicit CType, except GetJobStatus, which returns the raw object.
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
        ''' Completion callback for CampaignProspectListSaveAsync; it stays Nothing until that
        ''' method first runs, and after that the same delegate instance is reused for every later
        ''' async save on this proxy instance.
        ''' </summary>
        Private CampaignProspectListSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigned only by CampaignProspectListAsync, so if callers use only the blocking
        ''' CampaignProspectList it is never created.
        ''' </summary>
        Private CampaignProspectListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CampaignProspectStatusListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProspecTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PendingCallsNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnAllocatedRenewalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One delegate serves every JobListAsync call on this instance, so overlapping calls share
        ''' it and are told apart only by the userState each one passes.
        ''' </summary>
        Private JobListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound to OnSaveJobOperationCompleted on the first SaveJobAsync call and left in place
        ''' for the life of the proxy.
        ''' </summary>
        Private SaveJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CampaignJobScheduleListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveCampaignJobScheduleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Follows the same lazy pattern as the fields above: read and, when still Nothing,
        ''' assigned by the longer StartJobScheduleAsync overload.
        ''' </summary>
        Private StartJobScheduleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bridges the framework completion for GetProspectQueryCount to its typed event; the test
        ''' on the event's hidden backing field skips building event arguments when no handler is
        ''' attached, so such a completion is dropped without trace.
        ''' </summary>
        Private Sub OnGetProspectQueryCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProspectQueryCountCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands the callback an InvokeCompletedEventArgs boxed as Object, so
                ' this cast matches what the framework supplies; Results carries the return value
                ' and any ByRef outputs, and Error carries a failure such as a SOAP fault.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProspectQueryCountCompleted(Me, New GetProspectQueryCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectListSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProspectListSave(ByVal dsSource As System.Data.DataSet, ByRef iErrorCount As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke looks the operation up by this name string and maps the array to the method's
            ' parameters by position, so the string must equal the method name and the array order
            ' must match the signature; a SOAP fault comes back here as an exception rather than a
            ' False result.
            Dim results() As Object = Me.Invoke("CampaignProspectListSave", New Object() {dsSource, iErrorCount, strDealerCode})
            ' Index 0 holds the return value and ByRef parameters follow in signature order, so
            ' the error count is slot 1; a caller who passes 0 and whose response carries 3 in
            ' that slot ends with iErrorCount = 3.
            iErrorCount = CType(results(1),Integer)
            ' The out value is copied back before returning, so iErrorCount reflects the service
            ' even when the Boolean result is False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignProspectListSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            ' Forwards a Nothing user state, which leaves UserState empty in the completed event
            ' and gives no way to tell overlapping saves apart.
            Me.CampaignProspectListSaveAsync(dsSource, iErrorCount, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignProspectListSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate only once per instance; later async saves find it
            ' already set and reuse it.
            If (Me.CampaignProspectListSaveOperationCompleted Is Nothing) Then
                Me.CampaignProspectListSaveOperationCompleted = AddressOf Me.OnCampaignProspectListSaveOperationCompleted
            End If
            ' iErrorCount is taken by value in the async overloads, so the caller's variable is
            ' never updated; the service's count arrives only inside the Results array handed to
            ' the completed event.
            Me.InvokeAsync("CampaignProspectListSave", New Object() {dsSource, iErrorCount, strDealerCode}, Me.CampaignProspectListSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async save finishes; InvokeAsync posts it through the synchronization
        ''' context captured when the call started, so on a UI thread the handlers run on that
        ''' thread.
        ''' </summary>
        Private Sub OnCampaignProspectListSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignProspectListSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, so the event arguments hold both the
                ' Boolean return at index 0 and the updated error count at index 1.
                RaiseEvent CampaignProspectListSaveCompleted(Me, New CampaignProspectListSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProspectList(ByVal intCampaignId As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByRef bUnallocated As Boolean, ByRef intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' All seventeen arguments are packed in exact signature order; bUnallocated and
            ' intRecordCount are sent with their current values and also read back, because ByRef
            ' parameters travel in both the request and the response.
            Dim results() As Object = Me.Invoke("CampaignProspectList", New Object() {intCampaignId, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode})
            ' ByRef outputs follow the return value in declaration order: bUnallocated is the
            ' first ByRef parameter, so it sits in slot 1, and intRecordCount in slot 2.
            bUnallocated = CType(results(1),Boolean)
            intRecordCount = CType(results(2),Integer)
            ' The response element is declared base64Binary, so the serializer has already decoded
            ' it into raw bytes; this method returns them without interpreting them.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignProspectListAsync(ByVal intCampaignId As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String)
            ' The async form takes bUnallocated and intRecordCount by value, so their returned
            ' values are reachable only through the completed event's results.
            Me.CampaignProspectListAsync(intCampaignId, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignProspectListAsync(ByVal intCampaignId As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignProspectListOperationCompleted Is Nothing) Then
                Me.CampaignProspectListOperationCompleted = AddressOf Me.OnCampaignProspectListOperationCompleted
            End If
            ' Same argument order as the blocking call; userState goes to InvokeAsync separately
            ' and is not sent to the service.
            Me.InvokeAsync("CampaignProspectList", New Object() {intCampaignId, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode}, Me.CampaignProspectListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignProspectListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignProspectListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results here has three entries, in this order: the byte array, then
                ' bUnallocated, then intRecordCount.
                RaiseEvent CampaignProspectListCompleted(Me, New CampaignProspectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProspectStatusList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-argument call; the only value read back is the DataSet at index 0, which
            ' the serializer rebuilds from the response XML.
            Dim results() As Object = Me.Invoke("CampaignProspectStatusList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignProspectStatusListAsync(ByVal strDealerCode As String)
            Me.CampaignProspectStatusListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignProspectStatusListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignProspectStatusListOperationCompleted Is Nothing) Then
                Me.CampaignProspectStatusListOperationCompleted = AddressOf Me.OnCampaignProspectStatusListOperationCompleted
            End If
            Me.InvokeAsync("CampaignProspectStatusList", New Object() {strDealerCode}, Me.CampaignProspectStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when no handler is subscribed to CampaignProspectStatusListCompleted; a
        ''' result that arrives before a handler is attached is lost, since nothing stores it.
        ''' </summary>
        Private Sub OnCampaignProspectStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignProspectStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignProspectStatusListCompleted(Me, New CampaignProspectStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProspecTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProspecTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name is spelled ProspecTypeList both in the method name and in this
            ' string; the two must keep the same spelling because Invoke finds the method by that
            ' name.
            Dim results() As Object = Me.Invoke("ProspecTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProspecTypeListAsync(ByVal strDealerCode As String)
            Me.ProspecTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProspecTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProspecTypeListOperationCompleted Is Nothing) Then
                Me.ProspecTypeListOperationCompleted = AddressOf Me.OnProspecTypeListOperationCompleted
            End If
            Me.InvokeAsync("ProspecTypeList", New Object() {strDealerCode}, Me.ProspecTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProspecTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProspecTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet the handler receives sits in Results at index 0, the same slot the
                ' blocking ProspecTypeList reads.
                RaiseEvent ProspecTypeListCompleted(Me, New ProspecTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingCallsNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingCallsNotifications(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' userId and siteId are boxed Integers in the array; their place ahead of
            ' strDealerCode follows the signature and must move with it if the signature changes.
            Dim results() As Object = Me.Invoke("PendingCallsNotifications", New Object() {userId, siteId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingCallsNotificationsAsync(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String)
            Me.PendingCallsNotificationsAsync(userId, siteId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingCallsNotificationsAsync(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PendingCallsNotificationsOperationCompleted Is Nothing) Then
                Me.PendingCallsNotificationsOperationCompleted = AddressOf Me.OnPendingCallsNotificationsOperationCompleted
            End If
            Me.InvokeAsync("PendingCallsNotifications", New Object() {userId, siteId, strDealerCode}, Me.PendingCallsNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers see the notifications DataSet at Results index 0, or Error set when the request
        ''' failed.
        ''' </summary>
        Private Sub OnPendingCallsNotificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingCallsNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PendingCallsNotificationsCompleted(Me, New PendingCallsNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UnAllocatedRenewals", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnAllocatedRenewals(ByVal strDealerCode As String) As System.Data.DataSet
            ' CType passes Nothing through for a reference type, so a missing result gives the
            ' caller Nothing instead of an exception.
            Dim results() As Object = Me.Invoke("UnAllocatedRenewals", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnAllocatedRenewalsAsync(ByVal strDealerCode As String)
            Me.UnAllocatedRenewalsAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnAllocatedRenewalsAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.UnAllocatedRenewalsOperationCompleted Is Nothing) Then
                Me.UnAllocatedRenewalsOperationCompleted = AddressOf Me.OnUnAllocatedRenewalsOperationCompleted
            End If
            Me.InvokeAsync("UnAllocatedRenewals", New Object() {strDealerCode}, Me.UnAllocatedRenewalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnAllocatedRenewalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnAllocatedRenewalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnAllocatedRenewalsCompleted(Me, New UnAllocatedRenewalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/JobList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JobList(ByVal intJobId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' intJobId goes first and strDealerCode second, matching the signature; this proxy
            ' applies no check to either value before sending.
            Dim results() As Object = Me.Invoke("JobList", New Object() {intJobId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub JobListAsync(ByVal intJobId As Integer, ByVal strDealerCode As String)
            Me.JobListAsync(intJobId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub JobListAsync(ByVal intJobId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.JobListOperationCompleted Is Nothing) Then
                Me.JobListOperationCompleted = AddressOf Me.OnJobListOperationCompleted
            End If
            ' Several JobListAsync calls may be outstanding at once; each completion runs the same
            ' callback, and only the userState given here distinguishes them.
            Me.InvokeAsync("JobList", New Object() {intJobId, strDealerCode}, Me.JobListOperationCompleted, userState)
        End Sub
        
        Private Sub OnJobListOperationCompleted(ByVal arg As Object)
            If (Not (Me.JobListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent JobListCompleted(Me, New JobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetJobStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobStatus(ByVal strJobName As String, ByVal strDealerCode As String) As Object
            ' Results index 0 is returned without a cast, so the caller gets whatever object the
            ' serializer built for the untyped response element and must test its type before use.
            Dim results() As Object = Me.Invoke("GetJobStatus", New Object() {strJobName, strDealerCode})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobStatusAsync(ByVal strJobName As String, ByVal strDealerCode As String)
            Me.GetJobStatusAsync(strJobName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobStatusAsync(ByVal strJobName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetJobStatusOperationCompleted Is Nothing) Then
                Me.GetJobStatusOperationCompleted = AddressOf Me.OnGetJobStatusOperationCompleted
            End If
            Me.InvokeAsync("GetJobStatus", New Object() {strJobName, strDealerCode}, Me.GetJobStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results handed to the event carry the same untyped object that the blocking
                ' GetJobStatus would return.
                RaiseEvent GetJobStatusCompleted(Me, New GetJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveJob", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveJob(ByVal dsJob As System.Data.DataSet, ByVal strCampaignIdList As String, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments in signature order; the DataSet is serialized into the request body
            ' and the two Boolean flags are sent alongside it as separate elements.
            Dim results() As Object = Me.Invoke("SaveJob", New Object() {dsJob, strCampaignIdList, blnEnable, bRunNow, strDealerCode})
            ' The returned DataSet is a new object built from the response, so any changes the
            ' service made appear only here and not in dsJob.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveJobAsync(ByVal dsJob As System.Data.DataSet, ByVal strCampaignIdList As String, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strDealerCode As String)
            ' Forwarding overload that supplies Nothing as userState.
            Me.SaveJobAsync(dsJob, strCampaignIdList, blnEnable, bRunNow, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveJobAsync(ByVal dsJob As System.Data.DataSet, ByVal strCampaignIdList As String, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveJobOperationCompleted Is Nothing) Then
                Me.SaveJobOperationCompleted = AddressOf Me.OnSaveJobOperationCompleted
            End If
            Me.InvokeAsync("SaveJob", New Object() {dsJob, strCampaignIdList, blnEnable, bRunNow, strDealerCode}, Me.SaveJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the response DataSet at Results index 0, or with Error set and no
                ' usable result when the request failed.
                RaiseEvent SaveJobCompleted(Me, New SaveJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignJobScheduleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignJobScheduleList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent; the DataSet is deserialized afresh on every call, so
            ' nothing is cached between calls.
            Dim results() As Object = Me.Invoke("CampaignJobScheduleList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignJobScheduleListAsync(ByVal strDealerCode As String)
            Me.CampaignJobScheduleListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignJobScheduleListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignJobScheduleListOperationCompleted Is Nothing) Then
                Me.CampaignJobScheduleListOperationCompleted = AddressOf Me.OnCampaignJobScheduleListOperationCompleted
            End If
            Me.InvokeAsync("CampaignJobScheduleList", New Object() {strDealerCode}, Me.CampaignJobScheduleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignJobScheduleListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CampaignJobScheduleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other list calls, the handler must read Error before touching the
                ' result, since a failed request carries no DataSet.
                RaiseEvent CampaignJobScheduleListCompleted(Me, New CampaignJobScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaignJobSchedule", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCampaignJobSchedule(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Like SaveJob, the service's reply comes back as a new DataSet; dsSource itself is
            ' left as the caller built it.
            Dim results() As Object = Me.Invoke("SaveCampaignJobSchedule", New Object() {dsSource, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveCampaignJobScheduleAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveCampaignJobScheduleAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveCampaignJobScheduleAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCampaignJobScheduleOperationCompleted Is Nothing) Then
                Me.SaveCampaignJobScheduleOperationCompleted = AddressOf Me.OnSaveCampaignJobScheduleOperationCompleted
            End If
            Me.InvokeAsync("SaveCampaignJobSchedule", New Object() {dsSource, strDealerCode}, Me.SaveCampaignJobScheduleOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCampaignJobScheduleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCampaignJobScheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCampaignJobScheduleCompleted(Me, New SaveCampaignJobScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StartJobSchedule", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StartJobSchedule(ByVal strJobName As String, ByVal strDealerCode As String) As Integer
            ' The job name and dealer code are sent in that order; CType copies the Integer out of
            ' slot 0, and this method gives that number no meaning of its own.
            Dim results() As Object = Me.Invoke("StartJobSchedule", New Object() {strJobName, strDealerCode})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StartJobScheduleAsync(ByVal strJobName As String, ByVal strDealerCode As String)
            ' With Nothing as userState, handlers cannot tell this start request from another one
            ' still in flight.
            Me.StartJobScheduleAsync(strJobName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StartJobScheduleAsync(ByVal strJobName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigned here on the first async start request and reused for every later one on
            ' this instance.
            If (Me.StartJobScheduleOperationCompleted Is Nothing) Then
                Me.StartJobScheduleOperationCompleted = AddressOf Me.OnStartJobScheduleOperationCompleted
            End If
            ' Unlike the blocking overload, the Integer result and any failure reach callers only
            ' through StartJobScheduleCompleted, never as a return value.
            Me.InvokeAsync("StartJobSchedule", New Object() {strJobName, strDealerCode}, Me.StartJobScheduleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Casts the framework object and forwards its Results, Error, Cancelled and UserState
        ''' unchanged into the typed event arguments.
        ''' </summary>
        Private Sub OnStartJobScheduleOperationCompleted(ByVal arg As Object)
            If (Not (Me.StartJobScheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StartJobScheduleCompleted(Me, New StartJobScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
