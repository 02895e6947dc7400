' Turns twelve remote wsMain operations into methods of a SOAP client, each in a blocking form and
' two Async forms. The blocking form packs its arguments, in declared order, into an object array
' for the inherited Invoke and casts element 0 of the reply to the result type. The Async forms
' start the same request through InvokeAsync, and the shorter one forwards with a null user state.
' On completion, a private handler for that operation wraps the base class's completion arguments
' in an operation-specific event-args object and raises the matching Completed event, but only if
' the event has subscribers.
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
        ''' Holds the completion callback for GetNextProspectToCall async calls. It stays Nothing
        ''' until the first async call binds it, and it is then reused for the lifetime of this
        ''' instance. The other OperationCompleted fields follow the same rule for their own
        ''' operations.
        ''' </summary>
        Private GetNextProspectToCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProspectDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CallSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetLeadAsCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListCallsWithOutAudiosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListCallsWithOutAudiosByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CallResultSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivityTypeSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivityTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TaskListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the five-argument TaskList overload, which is exposed under the message name
        ''' TaskList1. A separate field keeps its completions away from the three-argument
        ''' overload's handler.
        ''' </summary>
        Private TaskList1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves TaskUpdate. Its request and response elements carry a 01 suffix on the wire, but
        ''' the name passed to Invoke and used here does not.
        ''' </summary>
        Private TaskUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNextProspectToCall", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNextProspectToCall(ByVal iCampaignID As Integer, ByVal iLogedInSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iCampaignProspectListID As Integer, ByVal bGetNext As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply is parsed. The base class maps the
            ' array by position onto this method's parameters to build the wrapped request
            ' element, so the order here must match the declared parameter order. A SOAP fault
            ' comes back as a SoapException and a transport failure as a WebException, and both
            ' are thrown to the caller.
            Dim results() As Object = Me.Invoke("GetNextProspectToCall", New Object() {iCampaignID, iLogedInSiteID, iLogedInEmployeeID, iCampaignProspectListID, bGetNext, strDealerCode})
            ' Element 0 of results is the return value; any out parameters would follow it, and
            ' this operation has none. If the response carries no DataSet, the cast yields Nothing
            ' rather than throwing, so callers must test for it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNextProspectToCallAsync(ByVal iCampaignID As Integer, ByVal iLogedInSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iCampaignProspectListID As Integer, ByVal bGetNext As Boolean, ByVal strDealerCode As String)
            ' Forwards with a userState of Nothing, so every completion of this overload arrives
            ' with UserState Nothing and subscribers cannot tell overlapping calls apart. To match
            ' replies to requests, pass a userState through the other overload.
            Me.GetNextProspectToCallAsync(iCampaignID, iLogedInSiteID, iLogedInEmployeeID, iCampaignProspectListID, bGetNext, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNextProspectToCallAsync(ByVal iCampaignID As Integer, ByVal iLogedInSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iCampaignProspectListID As Integer, ByVal bGetNext As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is bound only when the field is empty, so every async call after the
            ' first reuses one delegate, and all of them route to this same instance's handler.
            If (Me.GetNextProspectToCallOperationCompleted Is Nothing) Then
                Me.GetNextProspectToCallOperationCompleted = AddressOf Me.OnGetNextProspectToCallOperationCompleted
            End If
            ' InvokeAsync returns at once. Following the event-based async pattern, the reply is
            ' posted to the cached callback through the synchronization context that was current
            ' when the call started, so in a UI client the handler runs on the calling UI thread.
            ' userState travels unchanged into the event arguments and also identifies the call
            ' for the base class's CancelAsync.
            Me.InvokeAsync("GetNextProspectToCall", New Object() {iCampaignID, iLogedInSiteID, iLogedInEmployeeID, iCampaignProspectListID, bGetNext, strDealerCode}, Me.GetNextProspectToCallOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs produced by the base class, which holds the raw
        ''' results array, any Error, the Cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnGetNextProspectToCallOperationCompleted(ByVal arg As Object)
            ' GetNextProspectToCallCompletedEvent is the hidden delegate field behind the
            ' GetNextProspectToCallCompleted event. It is Nothing when nobody has subscribed, and
            ' in that case the reply, including any error, is discarded without notice.
            If (Not (Me.GetNextProspectToCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from an async call are never thrown to the caller. The base class puts
                ' them in Error and sets Cancelled when the call was cancelled, so subscribers
                ' must check both before using the result.
                RaiseEvent GetNextProspectToCallCompleted(Me, New GetNextProspectToCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProspectDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProspectDetailList(ByVal iOwnerID As Integer, ByVal iProspectTypeID As Integer, ByVal iEmployeeID As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' iEmployeeID is typed String while the other ids are Integer, so it is written as
            ' text in the request. Callers holding a numeric id must convert it before the call.
            Dim results() As Object = Me.Invoke("ProspectDetailList", New Object() {iOwnerID, iProspectTypeID, iEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProspectDetailListAsync(ByVal iOwnerID As Integer, ByVal iProspectTypeID As Integer, ByVal iEmployeeID As String, ByVal strDealerCode As String)
            Me.ProspectDetailListAsync(iOwnerID, iProspectTypeID, iEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProspectDetailListAsync(ByVal iOwnerID As Integer, ByVal iProspectTypeID As Integer, ByVal iEmployeeID As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProspectDetailListOperationCompleted Is Nothing) Then
                Me.ProspectDetailListOperationCompleted = AddressOf Me.OnProspectDetailListOperationCompleted
            End If
            ' The four values go out in the same order as in the blocking call, so the server
            ' receives identical requests from both paths.
            Me.InvokeAsync("ProspectDetailList", New Object() {iOwnerID, iProspectTypeID, iEmployeeID, strDealerCode}, Me.ProspectDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProspectDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProspectDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over as a whole array; ProspectDetailListCompletedEventArgs
                ' decides how element 0 is exposed to subscribers.
                RaiseEvent ProspectDetailListCompleted(Me, New ProspectDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' dsChanges is serialized as XML into the request, so the server works on its own
            ' copy. Anything the server changes in those rows does not come back, because only a
            ' Boolean is returned.
            Dim results() As Object = Me.Invoke("CallSave", New Object() {dsChanges, strDealerCode})
            ' Under Option Strict Off, CType on an Object follows VB's conversion rules, so if
            ' element 0 were Nothing the result would be False instead of an exception. A missing
            ' value and a False reply therefore look the same.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CallSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallSaveOperationCompleted Is Nothing) Then
                Me.CallSaveOperationCompleted = AddressOf Me.OnCallSaveOperationCompleted
            End If
            ' When started this way, CallSave reports its Boolean only through CallSaveCompleted.
            ' There, a False reply and a failed call are told apart by the Error property, not by
            ' the result.
            Me.InvokeAsync("CallSave", New Object() {dsChanges, strDealerCode}, Me.CallSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallSaveCompleted(Me, New CallSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SetLeadAsCustomer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLeadAsCustomer(ByVal iLeadID As Integer, ByVal iSiteID As Integer, ByVal iWorkstationID As Integer, ByVal iEmployeeID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends six positional values, four of them Integer ids (iLeadID, iSiteID,
            ' iWorkstationID, iEmployeeID) that share one type. A swapped pair compiles and is
            ' sent without complaint, because only the declared order maps each value to its
            ' request element.
            Dim results() As Object = Me.Invoke("SetLeadAsCustomer", New Object() {iLeadID, iSiteID, iWorkstationID, iEmployeeID, bCheckCreditTerms, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetLeadAsCustomerAsync(ByVal iLeadID As Integer, ByVal iSiteID As Integer, ByVal iWorkstationID As Integer, ByVal iEmployeeID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            Me.SetLeadAsCustomerAsync(iLeadID, iSiteID, iWorkstationID, iEmployeeID, bCheckCreditTerms, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetLeadAsCustomerAsync(ByVal iLeadID As Integer, ByVal iSiteID As Integer, ByVal iWorkstationID As Integer, ByVal iEmployeeID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SetLeadAsCustomerOperationCompleted Is Nothing) Then
                Me.SetLeadAsCustomerOperationCompleted = AddressOf Me.OnSetLeadAsCustomerOperationCompleted
            End If
            Me.InvokeAsync("SetLeadAsCustomer", New Object() {iLeadID, iSiteID, iWorkstationID, iEmployeeID, bCheckCreditTerms, strDealerCode}, Me.SetLeadAsCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetLeadAsCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetLeadAsCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetLeadAsCustomerCompleted(Me, New SetLeadAsCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCallsWithOutAudios", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCallsWithOutAudios(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As System.Data.DataSet
            ' Both dates are serialized as XML dateTime values in the request. The range is passed
            ' as given, with no check here that dtFromDate precedes dtToDate.
            Dim results() As Object = Me.Invoke("ListCallsWithOutAudios", New Object() {iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCallsWithOutAudiosAsync(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date)
            Me.ListCallsWithOutAudiosAsync(iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCallsWithOutAudiosAsync(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal userState As Object)
            If (Me.ListCallsWithOutAudiosOperationCompleted Is Nothing) Then
                Me.ListCallsWithOutAudiosOperationCompleted = AddressOf Me.OnListCallsWithOutAudiosOperationCompleted
            End If
            ' InvokeAsync queues the request and returns immediately. The Date values are copied
            ' into the argument array now, so later changes to the caller's variables do not alter
            ' the range that is sent.
            Me.InvokeAsync("ListCallsWithOutAudios", New Object() {iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate}, Me.ListCallsWithOutAudiosOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCallsWithOutAudiosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListCallsWithOutAudiosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCallsWithOutAudiosCompleted(Me, New ListCallsWithOutAudiosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCallsWithOutAudiosByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCallsWithOutAudiosByte(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The XmlElement attribute on the return type marks the bytes as base64Binary, so they
            ' travel as base64 text that XmlSerializer decodes before Invoke returns. Base64
            ' writes 4 characters for every 3 bytes, so a 3000-byte result takes 4000 characters
            ' on the wire.
            Dim results() As Object = Me.Invoke("ListCallsWithOutAudiosByte", New Object() {iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate})
            ' If the result element is absent, the cast yields Nothing rather than an empty array,
            ' so callers should test for Nothing before reading Length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCallsWithOutAudiosByteAsync(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date)
            Me.ListCallsWithOutAudiosByteAsync(iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCallsWithOutAudiosByteAsync(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal userState As Object)
            If (Me.ListCallsWithOutAudiosByteOperationCompleted Is Nothing) Then
                Me.ListCallsWithOutAudiosByteOperationCompleted = AddressOf Me.OnListCallsWithOutAudiosByteOperationCompleted
            End If
            ' Takes the same five arguments, in the same order, as ListCallsWithOutAudiosAsync,
            ' but its completion goes through a separate callback and event. Subscribers to one
            ' event never see results of the other.
            Me.InvokeAsync("ListCallsWithOutAudiosByte", New Object() {iSiteID, iLogedInEmployeeID, strDealerCode, dtFromDate, dtToDate}, Me.ListCallsWithOutAudiosByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCallsWithOutAudiosByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListCallsWithOutAudiosByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCallsWithOutAudiosByteCompleted(Me, New ListCallsWithOutAudiosByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallResultSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallResultSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike CallSave, this returns a DataSet. The dsChanges that is sent is a serialized
            ' copy and is not updated in place, so callers who want the rows as the server left
            ' them must use the returned DataSet.
            Dim results() As Object = Me.Invoke("CallResultSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallResultSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CallResultSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallResultSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallResultSaveOperationCompleted Is Nothing) Then
                Me.CallResultSaveOperationCompleted = AddressOf Me.OnCallResultSaveOperationCompleted
            End If
            Me.InvokeAsync("CallResultSave", New Object() {dsChanges, strDealerCode}, Me.CallResultSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallResultSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallResultSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the returned DataSet through CallResultSaveCompletedEventArgs;
                ' the async overloads themselves return nothing.
                RaiseEvent CallResultSaveCompleted(Me, New CallResultSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActivityTypeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivityTypeSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Has the same request shape as CallResultSave, a DataSet of changes plus a dealer
            ' code, but is sent as the ActivityTypeSave message under its own SOAP action.
            Dim results() As Object = Me.Invoke("ActivityTypeSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ActivityTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ActivityTypeSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivityTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ActivityTypeSaveOperationCompleted Is Nothing) Then
                Me.ActivityTypeSaveOperationCompleted = AddressOf Me.OnActivityTypeSaveOperationCompleted
            End If
            Me.InvokeAsync("ActivityTypeSave", New Object() {dsChanges, strDealerCode}, Me.ActivityTypeSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivityTypeSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivityTypeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivityTypeSaveCompleted(Me, New ActivityTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActivityTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivityTypeList(ByVal iActivityTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A single Integer id and strDealerCode make up the whole request; the reply DataSet
            ' is returned as the server built it, or Nothing if it is absent.
            Dim results() As Object = Me.Invoke("ActivityTypeList", New Object() {iActivityTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ActivityTypeListAsync(ByVal iActivityTypeID As Integer, ByVal strDealerCode As String)
            Me.ActivityTypeListAsync(iActivityTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivityTypeListAsync(ByVal iActivityTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ActivityTypeListOperationCompleted Is Nothing) Then
                Me.ActivityTypeListOperationCompleted = AddressOf Me.OnActivityTypeListOperationCompleted
            End If
            Me.InvokeAsync("ActivityTypeList", New Object() {iActivityTypeID, strDealerCode}, Me.ActivityTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivityTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivityTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivityTypeListCompleted(Me, New ActivityTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskList01", RequestElementName:="TaskList01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TaskList01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaskList(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TaskList01Result")> System.Data.DataSet
            ' The string passed here is the method's lookup name inside the proxy, TaskList, while
            ' the attribute above puts TaskList01 and TaskList01Result on the wire. The two sets
            ' of names are independent: renaming the VB-side method requires changing this string,
            ' and the server only ever sees the 01 element names.
            Dim results() As Object = Me.Invoke("TaskList", New Object() {AudienceID, Status, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaskListAsync(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String)
            Me.TaskListAsync(AudienceID, Status, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaskListAsync(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TaskListOperationCompleted Is Nothing) Then
                Me.TaskListOperationCompleted = AddressOf Me.OnTaskListOperationCompleted
            End If
            ' The async path invokes the same TaskList lookup name as the blocking call, so both
            ' produce the TaskList01 request element.
            Me.InvokeAsync("TaskList", New Object() {AudienceID, Status, strDealerCode}, Me.TaskListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaskListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaskListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Fires only for the three-argument TaskList overload; the five-argument overload
                ' raises TaskList1Completed from its own handler below.
                RaiseEvent TaskListCompleted(Me, New TaskListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="TaskList1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskList02", RequestElementName:="TaskList02", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TaskList02Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaskList(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TaskList02Result")> System.Data.DataSet
            ' TaskList1 must equal the MessageName in the attribute above. Both overloads share
            ' the VB name TaskList, and the base class finds method metadata by message name, so
            ' passing TaskList here would pick the three-argument overload's metadata while
            ' sending five values.
            Dim results() As Object = Me.Invoke("TaskList1", New Object() {AudienceID, Status, DateFrom, DateTo, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaskList1Async(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String)
            ' These async methods and their TaskList1Completed event are named after the message
            ' name, so subscribers to TaskListCompleted never receive results of this overload.
            Me.TaskList1Async(AudienceID, Status, DateFrom, DateTo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaskList1Async(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TaskList1OperationCompleted Is Nothing) Then
                Me.TaskList1OperationCompleted = AddressOf Me.OnTaskList1OperationCompleted
            End If
            Me.InvokeAsync("TaskList1", New Object() {AudienceID, Status, DateFrom, DateTo, strDealerCode}, Me.TaskList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnTaskList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.TaskList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TaskList1Completed(Me, New TaskList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskUpdate01", RequestElementName:="TaskUpdate01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TaskUpdate01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaskUpdate(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TaskUpdate01Result")> Integer
            ' Status comes before TaskID and both are Integer, so swapping them at a call site
            ' compiles and sends each value into the other's request element without any error
            ' here.
            Dim results() As Object = Me.Invoke("TaskUpdate", New Object() {Status, TaskID, strDealerCode})
            ' A VB CType from Object to Integer turns Nothing into 0, so a reply whose element 0
            ' is Nothing reads as 0 rather than failing. Callers that treat 0 as a meaningful
            ' result cannot distinguish the two cases.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaskUpdateAsync(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String)
            Me.TaskUpdateAsync(Status, TaskID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaskUpdateAsync(ByVal Status As Integer, ByVal TaskID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TaskUpdateOperationCompleted Is Nothing) Then
                Me.TaskUpdateOperationCompleted = AddressOf Me.OnTaskUpdateOperationCompleted
            End If
            Me.InvokeAsync("TaskUpdate", New Object() {Status, TaskID, strDealerCode}, Me.TaskUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnTaskUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaskUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other handlers, the event is raised only when it has subscribers, so
                ' a fire-and-forget TaskUpdateAsync never reports whether the update took effect
                ' or failed.
                RaiseEvent TaskUpdateCompleted(Me, New TaskUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
