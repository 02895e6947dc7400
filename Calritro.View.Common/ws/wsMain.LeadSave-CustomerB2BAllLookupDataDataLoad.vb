' Wraps a set of SOAP web-service operations on leads and customers so a caller can run each one
' either blocking or in the background. Each blocking function packs its arguments, in declared
' order, into an Object array for the base class's Invoke, then casts the first returned element
' to a DataSet, Boolean or Byte array. The asynchronous overloads that take a userState pass the
' same array to the base class's InvokeAsync, together with a per-operation SendOrPostCallback
' field that is created on first use. When the reply arrives, that callback raises the matching
' Completed event with the results, error, cancel flag and userState. The callback fields are the
' only state the operations keep between calls, and each one belongs to a single operation.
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
        ''' Cached completion callback for LeadSaveAsync. It stays Nothing until the first
        ''' asynchronous LeadSave, which points it at OnLeadSaveOperationCompleted; every later call
        ''' reuses the same delegate. The other OperationCompleted fields follow this lazy pattern
        ''' for their own operations.
        ''' </summary>
        Private LeadSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for LeadDetailLoadAsync, set on first use. Because it is private, every
        ''' asynchronous LeadDetailLoad reply on this instance goes through
        ''' OnLeadDetailLoadOperationCompleted.
        ''' </summary>
        Private LeadDetailLoadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for LeadAddressListAsync. A new instance of this class starts with it, and with
        ''' every other callback field here, at Nothing.
        ''' </summary>
        Private LeadAddressListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeadDataListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeadContactCommunicationListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeadOpportunitySelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every SearchLeadForDisplayingAsync call on this instance, so concurrent
        ''' searches are told apart only by the userState each one passes.
        ''' </summary>
        Private SearchLeadForDisplayingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for LeadDeleteAsMarkAsync; the reply it carries holds a Boolean at index 0 of
        ''' Results rather than a DataSet.
        ''' </summary>
        Private LeadDeleteAsMarkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerAllDataLoadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CustomerAllDataLoadByteAsync, one of the two operations whose replies are
        ''' base64 byte arrays rather than DataSets.
        ''' </summary>
        Private CustomerAllDataLoadByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for LeadAllDataLoadByteAsync; the reply it delivers is a byte array.
        ''' </summary>
        Private LeadAllDataLoadByteOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event LeadAddressListCompleted As LeadAddressListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadDataListCompleted As LeadDataListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadContactCommunicationListCompleted As LeadContactCommunicationListCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadOpportunitySelectCompleted As LeadOpportunitySelectCompletedEventHandler
        
        '''<remarks/>
        Public Event SearchLeadForDisplayingCompleted As SearchLeadForDisplayingCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadDeleteAsMarkCompleted As LeadDeleteAsMarkCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAllDataLoadCompleted As CustomerAllDataLoadCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerAllDataLoadByteCompleted As CustomerAllDataLoadByteCompletedEventHandler
        
        '''<remarks/>
        Public Event LeadAllDataLoadByteCompleted As LeadAllDataLoadByteCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadSave(ByVal dsLead As System.Data.DataSet, ByVal dsLeadContact As System.Data.DataSet, ByVal dsLeadContactAddress As System.Data.DataSet, ByVal dsContactCommuni As System.Data.DataSet, ByVal dsLeadOpportunity As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsLeadContactOther As System.Data.DataSet, ByVal dsContactCommuniOther As System.Data.DataSet) As System.Data.DataSet
            ' Invoke looks up this method by the name passed in and reads its SOAP attribute to
            ' build the request. It serializes the array by position against the declared
            ' parameters, so the eight values must stay in the same order as the signature. It
            ' blocks until the reply arrives, throws if the server returns a fault, and puts the
            ' return value at index 0 of results.
            Dim results() As Object = Me.Invoke("LeadSave", New Object() {dsLead, dsLeadContact, dsLeadContactAddress, dsContactCommuni, dsLeadOpportunity, strDealerCode, dsLeadContactOther, dsContactCommuniOther})
            ' CType here is a plain cast from Object. If the reply carries no DataSet, results(0)
            ' is Nothing and the caller gets Nothing instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadSaveAsync(ByVal dsLead As System.Data.DataSet, ByVal dsLeadContact As System.Data.DataSet, ByVal dsLeadContactAddress As System.Data.DataSet, ByVal dsContactCommuni As System.Data.DataSet, ByVal dsLeadOpportunity As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsLeadContactOther As System.Data.DataSet, ByVal dsContactCommuniOther As System.Data.DataSet)
            ' Forwards with Nothing as userState. The base class tracks pending asynchronous calls
            ' by their userState, so a second call made this way while the first is still pending
            ' is rejected. For overlapping saves, use the overload below with a distinct userState
            ' for each call.
            Me.LeadSaveAsync(dsLead, dsLeadContact, dsLeadContactAddress, dsContactCommuni, dsLeadOpportunity, strDealerCode, dsLeadContactOther, dsContactCommuniOther, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadSaveAsync(ByVal dsLead As System.Data.DataSet, ByVal dsLeadContact As System.Data.DataSet, ByVal dsLeadContactAddress As System.Data.DataSet, ByVal dsContactCommuni As System.Data.DataSet, ByVal dsLeadOpportunity As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsLeadContactOther As System.Data.DataSet, ByVal dsContactCommuniOther As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is created once and then reused. If two threads race here, both store a
            ' delegate to the same method, so either store gives the same behaviour.
            If (Me.LeadSaveOperationCompleted Is Nothing) Then
                Me.LeadSaveOperationCompleted = AddressOf Me.OnLeadSaveOperationCompleted
            End If
            ' InvokeAsync returns at once. It captures the caller's synchronization context when
            ' the call starts, so the callback, and the event it raises, runs on that context,
            ' such as the UI thread of a forms application.
            Me.InvokeAsync("LeadSave", New Object() {dsLead, dsLeadContact, dsLeadContactAddress, dsContactCommuni, dsLeadOpportunity, strDealerCode, dsLeadContactOther, dsContactCommuniOther}, Me.LeadSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous LeadSave finishes, whether it succeeded, failed or was
        ''' cancelled. arg is the InvokeCompletedEventArgs the base class built for that call.
        ''' </summary>
        Private Sub OnLeadSaveOperationCompleted(ByVal arg As Object)
            ' LeadSaveCompletedEvent is the backing field Visual Basic creates for the
            ' LeadSaveCompleted event. It is Nothing when no handler is attached, and then the
            ' reply is dropped without raising anything. Attach handlers before calling
            ' LeadSaveAsync, or the result is lost.
            If (Not (Me.LeadSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the whole returned array, so the saved DataSet sits at index 0. Error
                ' is set instead when the call failed, and UserState hands back whatever the
                ' caller passed, so handlers can tell overlapping calls apart.
                RaiseEvent LeadSaveCompleted(Me, New LeadSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadDetailLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadDetailLoad(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' LeadDetailLoad carries the SOAP header attribute, so the member named
            ' cCalritroAuthenticationValue is sent as a header on every call, blocking or
            ' asynchronous. Only LeadDetailLoad, CustomerAllDataLoad and
            ' CustomerB2BAllLookupDataDataLoad send it, so set that member before calling any of
            ' them. iLeadID is an Integer, so a Nothing argument goes out as 0.
            Dim results() As Object = Me.Invoke("LeadDetailLoad", New Object() {iLeadID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadDetailLoadAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            Me.LeadDetailLoadAsync(iLeadID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadDetailLoadAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadDetailLoadOperationCompleted Is Nothing) Then
                Me.LeadDetailLoadOperationCompleted = AddressOf Me.OnLeadDetailLoadOperationCompleted
            End If
            ' The operation name string must match the blocking method's name exactly. InvokeAsync
            ' uses it to find LeadDetailLoad and its attributes, so a misspelling fails at run
            ' time, not at compile time.
            Me.InvokeAsync("LeadDetailLoad", New Object() {iLeadID, strDealerCode}, Me.LeadDetailLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadDetailLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadDetailLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadDetailLoadCompleted(Me, New LeadDetailLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadAddressList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Under the wrapped literal style, each argument becomes a child element named after
            ' the parameter in the signature, here iID and strDealerCode. Renaming a parameter
            ' therefore changes the XML the service receives, even though callers still compile
            ' unchanged.
            Dim results() As Object = Me.Invoke("LeadAddressList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.LeadAddressListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadAddressListOperationCompleted Is Nothing) Then
                Me.LeadAddressListOperationCompleted = AddressOf Me.OnLeadAddressListOperationCompleted
            End If
            Me.InvokeAsync("LeadAddressList", New Object() {iID, strDealerCode}, Me.LeadAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadAddressListOperationCompleted(ByVal arg As Object)
            ' Checking for handlers first also skips the cast of arg and the allocation of event
            ' args when nobody is listening.
            If (Not (Me.LeadAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadAddressListCompleted(Me, New LeadAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadDataList(ByVal iLeadID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as LeadDetailLoad but without the header attribute, so no authentication
            ' member travels with this request.
            Dim results() As Object = Me.Invoke("LeadDataList", New Object() {iLeadID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadDataListAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            Me.LeadDataListAsync(iLeadID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadDataListAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadDataListOperationCompleted Is Nothing) Then
                Me.LeadDataListOperationCompleted = AddressOf Me.OnLeadDataListOperationCompleted
            End If
            Me.InvokeAsync("LeadDataList", New Object() {iLeadID, strDealerCode}, Me.LeadDataListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadDataListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadDataListCompleted(Me, New LeadDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadContactCommunicationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadContactCommunicationList(ByVal iLeadContactID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("LeadContactCommunicationList", New Object() {iLeadContactID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadContactCommunicationListAsync(ByVal iLeadContactID As Integer, ByVal strDealerCode As String)
            Me.LeadContactCommunicationListAsync(iLeadContactID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadContactCommunicationListAsync(ByVal iLeadContactID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadContactCommunicationListOperationCompleted Is Nothing) Then
                Me.LeadContactCommunicationListOperationCompleted = AddressOf Me.OnLeadContactCommunicationListOperationCompleted
            End If
            Me.InvokeAsync("LeadContactCommunicationList", New Object() {iLeadContactID, strDealerCode}, Me.LeadContactCommunicationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadContactCommunicationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadContactCommunicationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadContactCommunicationListCompleted(Me, New LeadContactCommunicationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadOpportunitySelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadOpportunitySelect(ByVal LeadID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven arguments go out in the signature's order. NetworkID, status and BandID are
            ' Integer, so a Nothing passed for any of them arrives as 0, and the service cannot
            ' tell "not given" from zero.
            Dim results() As Object = Me.Invoke("LeadOpportunitySelect", New Object() {LeadID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadOpportunitySelectAsync(ByVal LeadID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String)
            Me.LeadOpportunitySelectAsync(LeadID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadOpportunitySelectAsync(ByVal LeadID As Integer, ByVal PhoneNo As String, ByVal Note As String, ByVal NetworkID As Integer, ByVal status As Integer, ByVal BandID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadOpportunitySelectOperationCompleted Is Nothing) Then
                Me.LeadOpportunitySelectOperationCompleted = AddressOf Me.OnLeadOpportunitySelectOperationCompleted
            End If
            ' This array must list the same values in the same order as the one in
            ' LeadOpportunitySelect. The blocking and asynchronous paths each build their own
            ' array, so a change to the parameter list has to be made in both.
            Me.InvokeAsync("LeadOpportunitySelect", New Object() {LeadID, PhoneNo, Note, NetworkID, status, BandID, strDealerCode}, Me.LeadOpportunitySelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadOpportunitySelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadOpportunitySelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadOpportunitySelectCompleted(Me, New LeadOpportunitySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchLeadForDisplaying", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchLeadForDisplaying(ByVal strName As String, ByVal strPostCode As String, ByVal strStreet As String, ByVal strCity As String, ByVal strState As String, ByVal strMobile As String, ByVal strPhoneNo As String, ByVal strLeadRef As String, ByVal strHandSet As String, ByVal strTariff As String, ByVal ibSuspected As Integer, ByVal ibDeleted As Integer, ByVal strTown As String, ByVal strNetworkReference As String, ByVal strCustomerReference As String, ByVal LeadSourceID As Integer, ByVal strCompanyName As String, ByVal strDealerCode As String, ByVal CustomerTypeID As Integer, ByVal bVerified As Integer, ByVal bShowAll As Integer) As System.Data.DataSet
            ' The 21 values are matched to parameters by position only. Most are strings, so
            ' swapping two of them, for example strCity (index 3) and strTown (index 12), still
            ' compiles but searches the wrong fields. The flags ibSuspected, ibDeleted, bVerified
            ' and bShowAll are Integer, not Boolean, and go out as numbers.
            Dim results() As Object = Me.Invoke("SearchLeadForDisplaying", New Object() {strName, strPostCode, strStreet, strCity, strState, strMobile, strPhoneNo, strLeadRef, strHandSet, strTariff, ibSuspected, ibDeleted, strTown, strNetworkReference, strCustomerReference, LeadSourceID, strCompanyName, strDealerCode, CustomerTypeID, bVerified, bShowAll})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchLeadForDisplayingAsync(ByVal strName As String, ByVal strPostCode As String, ByVal strStreet As String, ByVal strCity As String, ByVal strState As String, ByVal strMobile As String, ByVal strPhoneNo As String, ByVal strLeadRef As String, ByVal strHandSet As String, ByVal strTariff As String, ByVal ibSuspected As Integer, ByVal ibDeleted As Integer, ByVal strTown As String, ByVal strNetworkReference As String, ByVal strCustomerReference As String, ByVal LeadSourceID As Integer, ByVal strCompanyName As String, ByVal strDealerCode As String, ByVal CustomerTypeID As Integer, ByVal bVerified As Integer, ByVal bShowAll As Integer)
            Me.SearchLeadForDisplayingAsync(strName, strPostCode, strStreet, strCity, strState, strMobile, strPhoneNo, strLeadRef, strHandSet, strTariff, ibSuspected, ibDeleted, strTown, strNetworkReference, strCustomerReference, LeadSourceID, strCompanyName, strDealerCode, CustomerTypeID, bVerified, bShowAll, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchLeadForDisplayingAsync(ByVal strName As String, ByVal strPostCode As String, ByVal strStreet As String, ByVal strCity As String, ByVal strState As String, ByVal strMobile As String, ByVal strPhoneNo As String, ByVal strLeadRef As String, ByVal strHandSet As String, ByVal strTariff As String, ByVal ibSuspected As Integer, ByVal ibDeleted As Integer, ByVal strTown As String, ByVal strNetworkReference As String, ByVal strCustomerReference As String, ByVal LeadSourceID As Integer, ByVal strCompanyName As String, ByVal strDealerCode As String, ByVal CustomerTypeID As Integer, ByVal bVerified As Integer, ByVal bShowAll As Integer, ByVal userState As Object)
            If (Me.SearchLeadForDisplayingOperationCompleted Is Nothing) Then
                Me.SearchLeadForDisplayingOperationCompleted = AddressOf Me.OnSearchLeadForDisplayingOperationCompleted
            End If
            ' Keep this array in step with the one in SearchLeadForDisplaying. For example,
            ' strDealerCode sits at index 17 in both, right after strCompanyName.
            Me.InvokeAsync("SearchLeadForDisplaying", New Object() {strName, strPostCode, strStreet, strCity, strState, strMobile, strPhoneNo, strLeadRef, strHandSet, strTariff, ibSuspected, ibDeleted, strTown, strNetworkReference, strCustomerReference, LeadSourceID, strCompanyName, strDealerCode, CustomerTypeID, bVerified, bShowAll}, Me.SearchLeadForDisplayingOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchLeadForDisplayingOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchLeadForDisplayingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchLeadForDisplayingCompleted(Me, New SearchLeadForDisplayingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadDeleteAsMark", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadDeleteAsMark(ByVal iLeadID As Integer, ByVal strDealerCode As String) As Boolean
            ' Unlike the other lead calls, this one returns a Boolean, which arrives boxed in
            ' results(0).
            Dim results() As Object = Me.Invoke("LeadDeleteAsMark", New Object() {iLeadID, strDealerCode})
            ' CType turns a Nothing element into False, so a reply with no value reads the same as
            ' a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadDeleteAsMarkAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            Me.LeadDeleteAsMarkAsync(iLeadID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadDeleteAsMarkAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadDeleteAsMarkOperationCompleted Is Nothing) Then
                Me.LeadDeleteAsMarkOperationCompleted = AddressOf Me.OnLeadDeleteAsMarkOperationCompleted
            End If
            Me.InvokeAsync("LeadDeleteAsMark", New Object() {iLeadID, strDealerCode}, Me.LeadDeleteAsMarkOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadDeleteAsMarkOperationCompleted(ByVal arg As Object)
            ' Handlers of LeadDeleteAsMarkCompleted receive the boxed Boolean through the Results
            ' array passed below, not as a typed argument of this method.
            If (Not (Me.LeadDeleteAsMarkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadDeleteAsMarkCompleted(Me, New LeadDeleteAsMarkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAllDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAllDataLoad(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CustomerAllDataLoad", New Object() {iCustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerAllDataLoadAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            Me.CustomerAllDataLoadAsync(iCustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerAllDataLoadAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAllDataLoadOperationCompleted Is Nothing) Then
                Me.CustomerAllDataLoadOperationCompleted = AddressOf Me.OnCustomerAllDataLoadOperationCompleted
            End If
            Me.InvokeAsync("CustomerAllDataLoad", New Object() {iCustomerID, strDealerCode}, Me.CustomerAllDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerAllDataLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAllDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerAllDataLoadCompleted(Me, New CustomerAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAllDataLoadByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAllDataLoadByte(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The return-value attribute tells the serializer that the reply element holds base64
            ' text. The serializer decodes that text into the byte array placed in results(0).
            Dim results() As Object = Me.Invoke("CustomerAllDataLoadByte", New Object() {iCustomerID, strDealerCode})
            ' CType only casts here and does no decoding of its own. Interpreting the bytes is
            ' left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerAllDataLoadByteAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            Me.CustomerAllDataLoadByteAsync(iCustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerAllDataLoadByteAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAllDataLoadByteOperationCompleted Is Nothing) Then
                Me.CustomerAllDataLoadByteOperationCompleted = AddressOf Me.OnCustomerAllDataLoadByteOperationCompleted
            End If
            Me.InvokeAsync("CustomerAllDataLoadByte", New Object() {iCustomerID, strDealerCode}, Me.CustomerAllDataLoadByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerAllDataLoadByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAllDataLoadByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the same Results array, so handlers find the decoded
                ' bytes at index 0.
                RaiseEvent CustomerAllDataLoadByteCompleted(Me, New CustomerAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadAllDataLoadByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadAllDataLoadByte(ByVal iLeadID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Lead counterpart of CustomerAllDataLoadByte: it takes an Integer ID plus
            ' strDealerCode, and its base64 reply is decoded to bytes before it reaches results.
            Dim results() As Object = Me.Invoke("LeadAllDataLoadByte", New Object() {iLeadID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadAllDataLoadByteAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            Me.LeadAllDataLoadByteAsync(iLeadID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadAllDataLoadByteAsync(ByVal iLeadID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LeadAllDataLoadByteOperationCompleted Is Nothing) Then
                Me.LeadAllDataLoadByteOperationCompleted = AddressOf Me.OnLeadAllDataLoadByteOperationCompleted
            End If
            Me.InvokeAsync("LeadAllDataLoadByte", New Object() {iLeadID, strDealerCode}, Me.LeadAllDataLoadByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadAllDataLoadByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadAllDataLoadByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadAllDataLoadByteCompleted(Me, New LeadAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BAllLookupDataDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerB2BAllLookupDataDataLoad(ByVal strDealerCode As String) As System.Data.DataSet
            ' strDealerCode is the only argument. Because of the header attribute, the call also
            ' sends the cCalritroAuthenticationValue member.
            Dim results() As Object = Me.Invoke("CustomerB2BAllLookupDataDataLoad", New Object() {strDealerCode})
            ' A reply without a DataSet yields Nothing here, just as in the other DataSet calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BAllLookupDataDataLoadAsync(ByVal strDealerCode As String)
            ' Passes Nothing as userState to the overload that takes one, so callers that need to
            ' match replies to requests should call that overload directly.
            Me.CustomerB2BAllLookupDataDataLoadAsync(strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
