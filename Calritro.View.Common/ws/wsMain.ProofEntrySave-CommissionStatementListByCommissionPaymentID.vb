' Exposes remote service operations on proofs, proof customers and connections, proof
' notifications, review and quality lookups, commission statements and commission disputes as
' methods of a SOAP client proxy built on SoapHttpClientProtocol. Each operation follows one
' pattern: a blocking method calls Invoke and converts the first element of the returned array, a
' short Async overload forwards with a Nothing user state, and a full Async overload calls
' InvokeAsync with a lazily created callback delegate. When the request finishes, that callback
' wraps the InvokeCompletedEventArgs in an operation-specific event args object and raises the
' matching Completed event. The callback fields and events are shared by every call to the same
' operation on one proxy instance.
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
        ''' Starts a ProofList request without blocking and returns at once; the outcome arrives
        ''' later through the ProofListCompleted event. The five values are sent in the order
        ''' listed, so that order must match the ProofList operation's parameters.
        ''' </summary>
        Public Overloads Sub ProofListAsync(ByVal iConnectionID As Integer, ByVal iCustomerID As Integer, ByVal iProofID As Integer, ByVal iImageFilterType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first call and kept in the field, so every
            ' later ProofList call on this proxy reuses the same delegate.
            If (Me.ProofListOperationCompleted Is Nothing) Then
                Me.ProofListOperationCompleted = AddressOf Me.OnProofListOperationCompleted
            End If
            ' InvokeAsync looks up the operation by this exact name string, so a typo here fails
            ' at run time, not at compile time. userState is carried through untouched and comes
            ' back as UserState in the event args, which lets a handler tell overlapping calls
            ' apart.
            Me.InvokeAsync("ProofList", New Object() {iConnectionID, iCustomerID, iProofID, iImageFilterType, strDealerCode}, Me.ProofListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the framework completes an asynchronous ProofList call, whether it succeeded,
        ''' failed or was cancelled, and turns the framework's generic completion data into the
        ''' typed event.
        ''' </summary>
        Private Sub OnProofListOperationCompleted(ByVal arg As Object)
            ' ProofListCompletedEvent is the hidden backing field Visual Basic creates for the
            ' ProofListCompleted event. When no handler is attached, the result is discarded, and
            ' so is any server error.
            If (Not (Me.ProofListCompletedEvent) Is Nothing) Then
                ' The framework passes an InvokeCompletedEventArgs to the callback it was given,
                ' so this CType holds for every completion routed here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four pieces go to the event args unchanged: the raw Results array, any
                ' Error, the Cancelled flag and the caller's UserState. A handler must check Error
                ' and Cancelled before it reads a result.
                RaiseEvent ProofListCompleted(Me, New ProofListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped parameter style with Literal use sends one request element named after the
        ''' operation, holding one child element per parameter, named exactly like the parameter.
        ''' Renaming dsChanges or strDealerCode therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofEntrySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofEntrySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' Invoke blocks until the response arrives and throws on a SOAP fault or a transport
            ' failure, so nothing reaches the conversion on error. The first array element holds
            ' the operation's return value.
            Dim results() As Object = Me.Invoke("ProofEntrySave", New Object() {dsChanges, strDealerCode})
            ' With Option Strict Off, CType turns an absent (Nothing) result into 0 rather than
            ' failing, so a caller cannot tell a missing value from a real zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. The framework allows several
        ''' calls with a Nothing state to be pending at once.
        ''' </summary>
        Public Overloads Sub ProofEntrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProofEntrySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing the same non-Nothing userState to a second call while the first is still pending
        ''' makes the framework raise an ArgumentException, because it tracks pending calls by that
        ''' object. Use a distinct object for each call that runs at the same time.
        ''' </summary>
        Public Overloads Sub ProofEntrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofEntrySaveOperationCompleted Is Nothing) Then
                Me.ProofEntrySaveOperationCompleted = AddressOf Me.OnProofEntrySaveOperationCompleted
            End If
            ' The DataSet argument is serialized into the request body when the call runs, so
            ' changes made to it after this line may or may not be sent, depending on timing.
            Me.InvokeAsync("ProofEntrySave", New Object() {dsChanges, strDealerCode}, Me.ProofEntrySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ProofEntrySave. The Integer result stays inside Results, and the
        ''' typed args object is where a handler gets it.
        ''' </summary>
        Private Sub OnProofEntrySaveOperationCompleted(ByVal arg As Object)
            ' No handler means a failed save is silently lost on this asynchronous path, unlike
            ' the blocking ProofEntrySave, which throws.
            If (Not (Me.ProofEntrySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofEntrySaveCompleted(Me, New ProofEntrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations, so the parameter names dsChanges
        ''' and strDealerCode are also the element names in the ProofConnectionSave request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofConnectionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofConnectionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Sends the DataSet and dealer code and waits for a single Boolean reply.
            Dim results() As Object = Me.Invoke("ProofConnectionSave", New Object() {dsChanges, strDealerCode})
            ' An absent Boolean result converts to False under VB's CType, so a missing reply
            ' looks exactly like an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state. The ProofConnectionSaveCompleted event is still
        ''' raised when this call finishes.
        ''' </summary>
        Public Overloads Sub ProofConnectionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProofConnectionSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProofConnectionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Separate lazily created delegate for ProofConnectionSave. Each operation keeps its
            ' own field, so completions of different operations never share a handler.
            If (Me.ProofConnectionSaveOperationCompleted Is Nothing) Then
                Me.ProofConnectionSaveOperationCompleted = AddressOf Me.OnProofConnectionSaveOperationCompleted
            End If
            Me.InvokeAsync("ProofConnectionSave", New Object() {dsChanges, strDealerCode}, Me.ProofConnectionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProofConnectionSaveOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers of ProofConnectionSaveCompleted specifically, so handlers
            ' attached to other Completed events of this proxy are not notified.
            If (Not (Me.ProofConnectionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofConnectionSaveCompleted(Me, New ProofConnectionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XML element names are iProofCustomerID, iProofID, iCustomerID and strDealerCode, in
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCustomerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofCustomerList(ByVal iProofCustomerID As Integer, ByVal iProofID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The three integer IDs and the dealer code are placed in the same order as the method
            ' parameters, because Invoke matches array positions to the method's declared
            ' parameters.
            Dim results() As Object = Me.Invoke("ProofCustomerList", New Object() {iProofCustomerID, iProofID, iCustomerID, strDealerCode})
            ' For a reference type, CType of Nothing gives Nothing, so a caller must be ready for
            ' a Nothing DataSet when the response carries no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProofCustomerListAsync(ByVal iProofCustomerID As Integer, ByVal iProofID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            Me.ProofCustomerListAsync(iProofCustomerID, iProofID, iCustomerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four filter values are passed unchanged. No range or zero check happens on the
        ''' client side, so any Integer, including 0 or negative, goes to the server as is.
        ''' </summary>
        Public Overloads Sub ProofCustomerListAsync(ByVal iProofCustomerID As Integer, ByVal iProofID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofCustomerListOperationCompleted Is Nothing) Then
                Me.ProofCustomerListOperationCompleted = AddressOf Me.OnProofCustomerListOperationCompleted
            End If
            Me.InvokeAsync("ProofCustomerList", New Object() {iProofCustomerID, iProofID, iCustomerID, strDealerCode}, Me.ProofCustomerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ProofCustomerList. Its Results array holds the DataSet as its
        ''' only element.
        ''' </summary>
        Private Sub OnProofCustomerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofCustomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofCustomerListCompleted(Me, New ProofCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parallels ProofCustomerList: the connection ID takes the place of the customer ID, and
        ''' the leading ID names the proof-connection row.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofConnectionList(ByVal iProofConnectionID As Integer, ByVal iProofID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array order is iProofConnectionID, iProofID, iConnectionID, then strDealerCode,
            ' matching the signature. Reordering one without the other sends values under the
            ' wrong element names.
            Dim results() As Object = Me.Invoke("ProofConnectionList", New Object() {iProofConnectionID, iProofID, iConnectionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProofConnectionListAsync(ByVal iProofConnectionID As Integer, ByVal iProofID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            Me.ProofConnectionListAsync(iProofConnectionID, iProofID, iConnectionID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a ProofConnectionList request. The result is delivered only through
        ''' ProofConnectionListCompleted, so a handler must be attached before the call completes or
        ''' the data is lost.
        ''' </summary>
        Public Overloads Sub ProofConnectionListAsync(ByVal iProofConnectionID As Integer, ByVal iProofID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofConnectionListOperationCompleted Is Nothing) Then
                Me.ProofConnectionListOperationCompleted = AddressOf Me.OnProofConnectionListOperationCompleted
            End If
            Me.InvokeAsync("ProofConnectionList", New Object() {iProofConnectionID, iProofID, iConnectionID, strDealerCode}, Me.ProofConnectionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The typed event args get the same four values as every other completion callback in this
        ''' class.
        ''' </summary>
        Private Sub OnProofConnectionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofConnectionListCompleted(Me, New ProofConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes the most arguments here, eight in all. The two Date parameters are
        ''' sent as XML date-time values and the Boolean as an XML boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofNotifications(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The eight values follow the signature order: site, date range, the
            ' connections-without-proof flag, notification type, employee, application and dealer
            ' code. The element names come from these parameter names, including their mixed
            ' casing.
            Dim results() As Object = Me.Invoke("ProofNotifications", New Object() {SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes all eight arguments through and adds a Nothing user state.
        ''' </summary>
        Public Overloads Sub ProofNotificationsAsync(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            Me.ProofNotificationsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProofNotificationsAsync(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofNotificationsOperationCompleted Is Nothing) Then
                Me.ProofNotificationsOperationCompleted = AddressOf Me.OnProofNotificationsOperationCompleted
            End If
            ' The date range is passed through without any client-side check that dtDateFrom
            ' precedes dtDateTo. Any such rule is left to the server.
            Me.InvokeAsync("ProofNotifications", New Object() {SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, NotificationType, EmployeeID, ApplicationID, strDealerCode}, Me.ProofNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProofNotificationsCompleted only when handlers exist; otherwise the returned
        ''' DataSet is discarded.
        ''' </summary>
        Private Sub OnProofNotificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofNotificationsCompleted(Me, New ProofNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the first four parameters of ProofNotifications plus the dealer code, with no
        ''' notification type, employee or application filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofNotificationsDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofNotificationsDetails(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five-element argument array in signature order. The Date values travel exactly as
            ' passed, including their time-of-day part.
            Dim results() As Object = Me.Invoke("ProofNotificationsDetails", New Object() {SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that fills in Nothing for userState before delegating to the full asynchronous
        ''' method.
        ''' </summary>
        Public Overloads Sub ProofNotificationsDetailsAsync(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal strDealerCode As String)
            Me.ProofNotificationsDetailsAsync(SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload, holding the lazy delegate setup and the InvokeAsync call for
        ''' ProofNotificationsDetails.
        ''' </summary>
        Public Overloads Sub ProofNotificationsDetailsAsync(ByVal SiteID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal OnlyConnectionsWithoutProof As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofNotificationsDetailsOperationCompleted Is Nothing) Then
                Me.ProofNotificationsDetailsOperationCompleted = AddressOf Me.OnProofNotificationsDetailsOperationCompleted
            End If
            Me.InvokeAsync("ProofNotificationsDetails", New Object() {SiteID, dtDateFrom, dtDateTo, OnlyConnectionsWithoutProof, strDealerCode}, Me.ProofNotificationsDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ProofNotificationsDetails, fed by the delegate stored on the
        ''' first asynchronous call.
        ''' </summary>
        Private Sub OnProofNotificationsDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofNotificationsDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofNotificationsDetailsCompleted(Me, New ProofNotificationsDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The dealer code is the only input, so the request holds a single strDealerCode element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofReviewStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofReviewStatusList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array still has to be an array, even with one element, because Invoke
            ' takes the parameters positionally.
            Dim results() As Object = Me.Invoke("ProofReviewStatusList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProofReviewStatusListAsync(ByVal strDealerCode As String)
            Me.ProofReviewStatusListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ProofReviewStatusList delegate field is assigned once here and then reused for the
        ''' life of the proxy instance.
        ''' </summary>
        Public Overloads Sub ProofReviewStatusListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofReviewStatusListOperationCompleted Is Nothing) Then
                Me.ProofReviewStatusListOperationCompleted = AddressOf Me.OnProofReviewStatusListOperationCompleted
            End If
            Me.InvokeAsync("ProofReviewStatusList", New Object() {strDealerCode}, Me.ProofReviewStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The DataSet reaches handlers inside Results. If the call failed, Error is set instead.
        ''' </summary>
        Private Sub OnProofReviewStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofReviewStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofReviewStatusListCompleted(Me, New ProofReviewStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single-parameter shape as ProofReviewStatusList, aimed at the ProofQualityList
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofQualityList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofQualityList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks for the round trip. A SOAP fault from the server surfaces here as an
            ' exception rather than as a Nothing result.
            Dim results() As Object = Me.Invoke("ProofQualityList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProofQualityListAsync(ByVal strDealerCode As String)
            Me.ProofQualityListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ProofQualityList asynchronously. A pending call with a given non-Nothing
        ''' userState can be cancelled through the base class's CancelAsync with that same object,
        ''' and the completion then reports Cancelled.
        ''' </summary>
        Public Overloads Sub ProofQualityListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofQualityListOperationCompleted Is Nothing) Then
                Me.ProofQualityListOperationCompleted = AddressOf Me.OnProofQualityListOperationCompleted
            End If
            Me.InvokeAsync("ProofQualityList", New Object() {strDealerCode}, Me.ProofQualityListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the Cancelled flag, so a handler can tell a cancelled ProofQualityList call
        ''' from a failed one.
        ''' </summary>
        Private Sub OnProofQualityListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofQualityListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofQualityListCompleted(Me, New ProofQualityListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named iConnectionStatementID and that name is the element name sent on
        ''' the wire, so renaming it changes the request the server sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementWithNetworkList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementWithNetworkList(ByVal iConnectionStatementID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two-element array: the statement ID, then the dealer code.
            Dim results() As Object = Me.Invoke("CommissionStatementWithNetworkList", New Object() {iConnectionStatementID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommissionStatementWithNetworkListAsync(ByVal iConnectionStatementID As Integer, ByVal strDealerCode As String)
            Me.CommissionStatementWithNetworkListAsync(iConnectionStatementID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup and InvokeAsync for CommissionStatementWithNetworkList, with the
        ''' same rules on userState as the other operations.
        ''' </summary>
        Public Overloads Sub CommissionStatementWithNetworkListAsync(ByVal iConnectionStatementID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommissionStatementWithNetworkListOperationCompleted Is Nothing) Then
                Me.CommissionStatementWithNetworkListOperationCompleted = AddressOf Me.OnCommissionStatementWithNetworkListOperationCompleted
            End If
            Me.InvokeAsync("CommissionStatementWithNetworkList", New Object() {iConnectionStatementID, strDealerCode}, Me.CommissionStatementWithNetworkListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for CommissionStatementWithNetworkList.
        ''' </summary>
        Private Sub OnCommissionStatementWithNetworkListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementWithNetworkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommissionStatementWithNetworkListCompleted(Me, New CommissionStatementWithNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A DataSet goes out and a DataSet comes back. The returned object is a separate instance
        ''' built from the response XML, not the dsChanges object passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized into the request, and the reply's first element is cast back
            ' to a DataSet.
            Dim results() As Object = Me.Invoke("CommissionStatementSave", New Object() {dsChanges, strDealerCode})
            ' A Nothing reply yields Nothing, so callers merging the returned data must check for
            ' it first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommissionStatementSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CommissionStatementSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous save sends the same two arguments in the same order as the blocking
        ''' CommissionStatementSave.
        ''' </summary>
        Public Overloads Sub CommissionStatementSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommissionStatementSaveOperationCompleted Is Nothing) Then
                Me.CommissionStatementSaveOperationCompleted = AddressOf Me.OnCommissionStatementSaveOperationCompleted
            End If
            Me.InvokeAsync("CommissionStatementSave", New Object() {dsChanges, strDealerCode}, Me.CommissionStatementSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The returned DataSet reaches handlers inside Results of
        ''' CommissionStatementSaveCompletedEventArgs, not as a return value.
        ''' </summary>
        Private Sub OnCommissionStatementSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommissionStatementSaveCompleted(Me, New CommissionStatementSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only a start date is sent. fromdate is the element name, spelled in lower case exactly
        ''' as the parameter is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCommissionDisputeSummary", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCommissionDisputeSummary(ByVal ServiceProviderID As Integer, ByVal fromdate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order is provider ID, start date, dealer code.
            Dim results() As Object = Me.Invoke("ListCommissionDisputeSummary", New Object() {ServiceProviderID, fromdate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListCommissionDisputeSummaryAsync(ByVal ServiceProviderID As Integer, ByVal fromdate As Date, ByVal strDealerCode As String)
            Me.ListCommissionDisputeSummaryAsync(ServiceProviderID, fromdate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ListCommissionDisputeSummary asynchronously with the caller's userState.
        ''' </summary>
        Public Overloads Sub ListCommissionDisputeSummaryAsync(ByVal ServiceProviderID As Integer, ByVal fromdate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListCommissionDisputeSummaryOperationCompleted Is Nothing) Then
                Me.ListCommissionDisputeSummaryOperationCompleted = AddressOf Me.OnListCommissionDisputeSummaryOperationCompleted
            End If
            Me.InvokeAsync("ListCommissionDisputeSummary", New Object() {ServiceProviderID, fromdate, strDealerCode}, Me.ListCommissionDisputeSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers ListCommissionDisputeSummary results to subscribers. Without subscribers, both
        ''' the data and any error are dropped.
        ''' </summary>
        Private Sub OnListCommissionDisputeSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListCommissionDisputeSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCommissionDisputeSummaryCompleted(Me, New ListCommissionDisputeSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two string pieces are joined at compile time into one constant SOAP action, so
        ''' splitting it across lines does not change the value. Both pieces must stay inside the
        ''' attribute argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementListByCommission" & _
            "PaymentID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementListByCommissionPaymentID(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name string passed to Invoke is written in one piece and has to match this
            ' method's name exactly.
            Dim results() As Object = Me.Invoke("CommissionStatementListByCommissionPaymentID", New Object() {iCommissionPaymentID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state to the three-argument overload below.
        ''' </summary>
        Public Overloads Sub CommissionStatementListByCommissionPaymentIDAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String)
            Me.CommissionStatementListByCommissionPaymentIDAsync(iCommissionPaymentID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each proxy instance stores one completion delegate per operation. The delegate does not
        ''' record which call it belongs to; calls are told apart only by the userState each one
        ''' carries.
        ''' </summary>
        Public Overloads Sub CommissionStatementListByCommissionPaymentIDAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommissionStatementListByCommissionPaymentIDOperationCompleted Is Nothing) Then
                Me.CommissionStatementListByCommissionPaymentIDOperationCompleted = AddressOf Me.OnCommissionStatementListByCommissionPaymentIDOperationCompleted
            End If
            Me.InvokeAsync("CommissionStatementListByCommissionPaymentID", New Object() {iCommissionPaymentID, strDealerCode}, Me.CommissionStatementListByCommissionPaymentIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for CommissionStatementListByCommissionPaymentID. Its Results array
        ''' holds the DataSet returned for the given payment ID.
        ''' </summary>
        Private Sub OnCommissionStatementListByCommissionPaymentIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementListByCommissionPaymentIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args receive the raw Results array plus the error, cancellation
                ' and user state data, following the same pattern as every other completion
                ' callback in this class.
                RaiseEvent CommissionStatementListByCommissionPaymentIDCompleted(Me, New CommissionStatementListByCommissionPaymentIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
