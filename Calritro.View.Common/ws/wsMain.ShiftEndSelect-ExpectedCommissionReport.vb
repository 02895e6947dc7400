' Client-side SOAP calls to a remote web service covering shift records, shift petty cash and an
' expected commission report. Each call returns the reply as a DataSet, except
' ShiftLastestIDSelect, which returns an Integer. Each operation has a blocking method built on
' the inherited Invoke, plus async overloads built on InvokeAsync. For most operations, the async
' path stores a completion callback in a per-operation field the first time it is used. That
' callback wraps the completion data in an operation-specific event args object and raises the
' matching Completed event only when a handler is attached. The name string given to Invoke must
' match the proxy method whose attributes describe the message, and the argument array must follow
' that method's parameter order.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftEndSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftEndSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke writes the array into the request body by position and blocks until the reply
            ' arrives. A server fault surfaces here as a SoapException and a transport failure as
            ' a WebException, so the caller must handle both. The string "ShiftEndSelect" must
            ' equal this method's name, because Invoke uses that name to find the message
            ' description.
            Dim results() As Object = Me.Invoke("ShiftEndSelect", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode})
            ' Element 0 of the array Invoke returns is the operation's return value. Since this
            ' method has no ByRef parameters, that element is the only one, the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftEndSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState. Such a call cannot be told apart from others in
            ' a handler, and CancelAsync cannot single it out, so callers needing either should
            ' use the five-argument overload.
            Me.ShiftEndSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftEndSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept in this field.
            ' Later calls reuse it instead of allocating a new one each time.
            If (Me.ShiftEndSelectOperationCompleted Is Nothing) Then
                Me.ShiftEndSelectOperationCompleted = AddressOf Me.OnShiftEndSelectOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, an error or a cancellation arrives, it
            ' calls the stored callback with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured here, so a call started on a UI thread completes on
            ' that thread.
            Me.InvokeAsync("ShiftEndSelect", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode}, Me.ShiftEndSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished async ShiftEndSelect call. arg is the completion data that
        ''' InvokeAsync hands to the callback.
        ''' </summary>
        Private Sub OnShiftEndSelectOperationCompleted(ByVal arg As Object)
            ' ShiftEndSelectCompletedEvent is the hidden field Visual Basic creates for the
            ' ShiftEndSelectCompleted event. It is Nothing when no handler is attached, and then
            ' the result, including any error, is dropped without notice.
            If (Not (Me.ShiftEndSelectCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback receives its data typed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on together. A handler
                ' therefore gets the failure or cancellation details alongside whatever Results
                ' holds, and UserState identifies which call finished.
                RaiseEvent ShiftEndSelectCompleted(Me, New ShiftEndSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftEndSelect_Au", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function ShiftEndSelect_Au(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute makes this call send the cCalritroAuthenticationValue
            ' member of this proxy as a SOAP header, so that member must be assigned before
            ' calling. ShiftEndSelect sends the same body without any header.
            Dim results() As Object = Me.Invoke("ShiftEndSelect_Au", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode})
            ' Same unpacking as ShiftEndSelect: element 0 is the DataSet returned by the
            ' ShiftEndSelect_Au operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftEndSelect_AuAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState to the overload that actually starts the call.
            Me.ShiftEndSelect_AuAsync(ShiftID, SiteID, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftEndSelect_AuAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This field is separate from ShiftEndSelectOperationCompleted. The two operations
            ' take identical arguments but still report through their own events.
            If (Me.ShiftEndSelect_AuOperationCompleted Is Nothing) Then
                ' Created once, on the first async ShiftEndSelect_Au call, then reused.
                Me.ShiftEndSelect_AuOperationCompleted = AddressOf Me.OnShiftEndSelect_AuOperationCompleted
            End If
            ' The async form sends the same header from cCalritroAuthenticationValue, so it must
            ' be set before this call as well.
            Me.InvokeAsync("ShiftEndSelect_Au", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode}, Me.ShiftEndSelect_AuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completions of ShiftEndSelect_Au only. Completions of the header-less
        ''' ShiftEndSelect go through OnShiftEndSelectOperationCompleted.
        ''' </summary>
        Private Sub OnShiftEndSelect_AuOperationCompleted(ByVal arg As Object)
            ' With no ShiftEndSelect_AuCompleted handler attached, the finished call, including
            ' any failure, goes unreported.
            If (Not (Me.ShiftEndSelect_AuCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data that InvokeAsync passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the raw result array together with Error, Cancelled and the
                ' caller's userState.
                RaiseEvent ShiftEndSelect_AuCompleted(Me, New ShiftEndSelect_AuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftLastSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftLastSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the same four values, in the same order, as ShiftEndSelect, but under the
            ' ShiftLastSelect operation name. The proxy does no filtering of its own; for example,
            ' ShiftLastSelect(12, 3, 7, code) sends {12, 3, 7, code}.
            Dim results() As Object = Me.Invoke("ShiftLastSelect", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftLastSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ShiftLastSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftLastSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftLastSelect completion delegate, once per proxy instance.
            If (Me.ShiftLastSelectOperationCompleted Is Nothing) Then
                Me.ShiftLastSelectOperationCompleted = AddressOf Me.OnShiftLastSelectOperationCompleted
            End If
            ' Returns immediately; the outcome arrives only through ShiftLastSelectCompleted.
            Me.InvokeAsync("ShiftLastSelect", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode}, Me.ShiftLastSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftLastSelect calls.
        ''' </summary>
        Private Sub OnShiftLastSelectOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ShiftLastSelectCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array, error, cancel flag and userState to
                ' ShiftLastSelectCompleted handlers.
                RaiseEvent ShiftLastSelectCompleted(Me, New ShiftLastSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftLastestIDSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftLastestIDSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal bNotClosed As Boolean, ByVal strDealerCode As String) As Integer
            ' bNotClosed sits fourth, between WorkstationID and strDealerCode. Values are bound to
            ' message elements by position, so the array must keep exactly the parameter order.
            Dim results() As Object = Me.Invoke("ShiftLastestIDSelect", New Object() {ShiftID, SiteID, WorkstationID, bNotClosed, strDealerCode})
            ' This is the one call here that returns a number. CType unboxes results(0) to
            ' Integer; an Object holding Nothing would convert to 0 rather than throw.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftLastestIDSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal bNotClosed As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState and the same five values in order.
            Me.ShiftLastestIDSelectAsync(ShiftID, SiteID, WorkstationID, bNotClosed, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftLastestIDSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal bNotClosed As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftLastestIDSelect completion delegate.
            If (Me.ShiftLastestIDSelectOperationCompleted Is Nothing) Then
                Me.ShiftLastestIDSelectOperationCompleted = AddressOf Me.OnShiftLastestIDSelectOperationCompleted
            End If
            ' The argument array matches the synchronous call's order, including bNotClosed in
            ' fourth place.
            Me.InvokeAsync("ShiftLastestIDSelect", New Object() {ShiftID, SiteID, WorkstationID, bNotClosed, strDealerCode}, Me.ShiftLastestIDSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftLastestIDSelect calls.
        ''' </summary>
        Private Sub OnShiftLastestIDSelectOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is attached.
            If (Not (Me.ShiftLastestIDSelectCompletedEvent) Is Nothing) Then
                ' Casts the Object argument back to the completion data type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the boxed Integer here. Unboxing is left to the event args
                ' and their consumer.
                RaiseEvent ShiftLastestIDSelectCompleted(Me, New ShiftLastestIDSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftOpenUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftOpenUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as XML into the request when this line runs. Later edits to
            ' it do not reach the service.
            Dim results() As Object = Me.Invoke("ShiftOpenUpdate", New Object() {dsChanges, strDealerCode})
            ' The reply is a separate DataSet read from the response, so dsChanges is not updated
            ' in place. Callers wanting the server's values must use this return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftOpenUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ShiftOpenUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftOpenUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftOpenUpdate completion delegate.
            If (Me.ShiftOpenUpdateOperationCompleted Is Nothing) Then
                Me.ShiftOpenUpdateOperationCompleted = AddressOf Me.OnShiftOpenUpdateOperationCompleted
            End If
            ' Sends dsChanges and the dealer code. The resulting DataSet is available only through
            ' the ShiftOpenUpdateCompleted event.
            Me.InvokeAsync("ShiftOpenUpdate", New Object() {dsChanges, strDealerCode}, Me.ShiftOpenUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftOpenUpdate calls.
        ''' </summary>
        Private Sub OnShiftOpenUpdateOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed update is silently lost.
            If (Not (Me.ShiftOpenUpdateCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the result array and error state to ShiftOpenUpdateCompleted handlers.
                RaiseEvent ShiftOpenUpdateCompleted(Me, New ShiftOpenUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftEndUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftEndUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as ShiftOpenUpdate: a DataSet goes out with the dealer code, and a new
            ' DataSet comes back.
            Dim results() As Object = Me.Invoke("ShiftEndUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is not dsChanges itself; it is rebuilt from the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftEndUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ShiftEndUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftEndUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftEndUpdate completion delegate.
            If (Me.ShiftEndUpdateOperationCompleted Is Nothing) Then
                Me.ShiftEndUpdateOperationCompleted = AddressOf Me.OnShiftEndUpdateOperationCompleted
            End If
            ' Starts the call and returns without waiting for the reply.
            Me.InvokeAsync("ShiftEndUpdate", New Object() {dsChanges, strDealerCode}, Me.ShiftEndUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftEndUpdate calls.
        ''' </summary>
        Private Sub OnShiftEndUpdateOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.ShiftEndUpdateCompletedEvent) Is Nothing) Then
                ' Casts the Object argument to the completion data type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState to ShiftEndUpdateCompleted
                ' handlers.
                RaiseEvent ShiftEndUpdateCompleted(Me, New ShiftEndUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftReportSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftReportSelect(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both dates are always sent, even when blFilterByDate is False, because Date is a
            ' value type and cannot be Nothing; an unset Date goes out as its default value. For
            ' example, ShiftReportSelect(d1, d2, 0, 4, 0, 0, False, code) sends all eight values
            ' in this order.
            Dim results() As Object = Me.Invoke("ShiftReportSelect", New Object() {dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode})
            ' Element 0 is the report DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftReportSelectAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, keeping all eight values in order.
            Me.ShiftReportSelectAsync(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftReportSelectAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftReportSelect completion delegate.
            If (Me.ShiftReportSelectOperationCompleted Is Nothing) Then
                Me.ShiftReportSelectOperationCompleted = AddressOf Me.OnShiftReportSelectOperationCompleted
            End If
            ' The array order must match the synchronous method's parameter list exactly.
            Me.InvokeAsync("ShiftReportSelect", New Object() {dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode}, Me.ShiftReportSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftReportSelect calls.
        ''' </summary>
        Private Sub OnShiftReportSelectOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ShiftReportSelectCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the result array and status to ShiftReportSelectCompleted handlers.
                RaiseEvent ShiftReportSelectCompleted(Me, New ShiftReportSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftReprintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftReprintSelect(ByVal dtFromShiftStartDate As Date, ByVal dtToShiftStartDate As Date, ByVal dtFromShiftCloseDate As Date, ByVal dtToShiftCloseDate As Date, ByVal intSiteID As Integer, ByVal bFilterByShiftStartDate As Boolean, ByVal bFilterByShiftCloseDate As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' All four dates and both flags are sent on every call; the proxy never inspects the
            ' flags. Several parameters share a type (four Dates, two Booleans), so swapped
            ' arguments still compile but land in the wrong message elements.
            Dim results() As Object = Me.Invoke("ShiftReprintSelect", New Object() {dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftReprintSelectAsync(ByVal dtFromShiftStartDate As Date, ByVal dtToShiftStartDate As Date, ByVal dtFromShiftCloseDate As Date, ByVal dtToShiftCloseDate As Date, ByVal intSiteID As Integer, ByVal bFilterByShiftStartDate As Boolean, ByVal bFilterByShiftCloseDate As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, keeping the same eight-value order.
            Me.ShiftReprintSelectAsync(dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftReprintSelectAsync(ByVal dtFromShiftStartDate As Date, ByVal dtToShiftStartDate As Date, ByVal dtFromShiftCloseDate As Date, ByVal dtToShiftCloseDate As Date, ByVal intSiteID As Integer, ByVal bFilterByShiftStartDate As Boolean, ByVal bFilterByShiftCloseDate As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftReprintSelect completion delegate.
            If (Me.ShiftReprintSelectOperationCompleted Is Nothing) Then
                Me.ShiftReprintSelectOperationCompleted = AddressOf Me.OnShiftReprintSelectOperationCompleted
            End If
            ' Starts the call; its outcome arrives through ShiftReprintSelectCompleted.
            Me.InvokeAsync("ShiftReprintSelect", New Object() {dtFromShiftStartDate, dtToShiftStartDate, dtFromShiftCloseDate, dtToShiftCloseDate, intSiteID, bFilterByShiftStartDate, bFilterByShiftCloseDate, strDealerCode}, Me.ShiftReprintSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftReprintSelect calls.
        ''' </summary>
        Private Sub OnShiftReprintSelectOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is ignored.
            If (Not (Me.ShiftReprintSelectCompletedEvent) Is Nothing) Then
                ' Casts the Object argument to the completion data type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array and status to ShiftReprintSelectCompleted handlers.
                RaiseEvent ShiftReprintSelectCompleted(Me, New ShiftReprintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftPettyCashList(ByVal ShiftID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the shift ID and dealer code.
            Dim results() As Object = Me.Invoke("ShiftPettyCashList", New Object() {ShiftID, strDealerCode})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftPettyCashListAsync(ByVal ShiftID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ShiftPettyCashListAsync(ShiftID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftPettyCashListAsync(ByVal ShiftID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftPettyCashList completion delegate.
            If (Me.ShiftPettyCashListOperationCompleted Is Nothing) Then
                Me.ShiftPettyCashListOperationCompleted = AddressOf Me.OnShiftPettyCashListOperationCompleted
            End If
            ' Starts the call and returns immediately.
            Me.InvokeAsync("ShiftPettyCashList", New Object() {ShiftID, strDealerCode}, Me.ShiftPettyCashListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftPettyCashList calls.
        ''' </summary>
        Private Sub OnShiftPettyCashListOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.ShiftPettyCashListCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the result array and status to ShiftPettyCashListCompleted handlers.
                RaiseEvent ShiftPettyCashListCompleted(Me, New ShiftPettyCashListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashListForShiftPettyCashID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftPettyCashListForShiftPettyCashID(ByVal ShiftID As Integer, ByVal ShiftPettyCashID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ShiftID comes before ShiftPettyCashID. Both are Integer, so swapping them still
            ' compiles, but it sends each value under the other's element name.
            Dim results() As Object = Me.Invoke("ShiftPettyCashListForShiftPettyCashID", New Object() {ShiftID, ShiftPettyCashID, strDealerCode})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftPettyCashListForShiftPettyCashIDAsync(ByVal ShiftID As Integer, ByVal ShiftPettyCashID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ShiftPettyCashListForShiftPettyCashIDAsync(ShiftID, ShiftPettyCashID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftPettyCashListForShiftPettyCashIDAsync(ByVal ShiftID As Integer, ByVal ShiftPettyCashID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftPettyCashListForShiftPettyCashID completion delegate.
            If (Me.ShiftPettyCashListForShiftPettyCashIDOperationCompleted Is Nothing) Then
                Me.ShiftPettyCashListForShiftPettyCashIDOperationCompleted = AddressOf Me.OnShiftPettyCashListForShiftPettyCashIDOperationCompleted
            End If
            ' Uses the same three-value order as the synchronous call.
            Me.InvokeAsync("ShiftPettyCashListForShiftPettyCashID", New Object() {ShiftID, ShiftPettyCashID, strDealerCode}, Me.ShiftPettyCashListForShiftPettyCashIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftPettyCashListForShiftPettyCashID calls.
        ''' </summary>
        Private Sub OnShiftPettyCashListForShiftPettyCashIDOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.ShiftPettyCashListForShiftPettyCashIDCompletedEvent) Is Nothing) Then
                ' Casts the Object argument to the completion data type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array and status to the matching Completed handlers.
                RaiseEvent ShiftPettyCashListForShiftPettyCashIDCompleted(Me, New ShiftPettyCashListForShiftPettyCashIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftPettyCashSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftPettyCashSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized into the request here; its later state does not affect this
            ' call.
            Dim results() As Object = Me.Invoke("ShiftPettyCashSave", New Object() {dsChanges, strDealerCode})
            ' The reply is a new DataSet built from the response, not dsChanges updated in place.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftPettyCashSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ShiftPettyCashSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftPettyCashSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the ShiftPettyCashSave completion delegate.
            If (Me.ShiftPettyCashSaveOperationCompleted Is Nothing) Then
                Me.ShiftPettyCashSaveOperationCompleted = AddressOf Me.OnShiftPettyCashSaveOperationCompleted
            End If
            ' Starts the save; the resulting DataSet arrives through ShiftPettyCashSaveCompleted.
            Me.InvokeAsync("ShiftPettyCashSave", New Object() {dsChanges, strDealerCode}, Me.ShiftPettyCashSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for async ShiftPettyCashSave calls.
        ''' </summary>
        Private Sub OnShiftPettyCashSaveOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed save goes unreported.
            If (Not (Me.ShiftPettyCashSaveCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState to ShiftPettyCashSaveCompleted
                ' handlers.
                RaiseEvent ShiftPettyCashSaveCompleted(Me, New ShiftPettyCashSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExpectedCommissionReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExpectedCommissionReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Short, ByVal NetwrkID As Short, ByVal ConnectionTypeID As Short, ByVal strDealerCode As String, ByVal dealerID As Integer, ByVal EmployeeID As Integer) As System.Data.DataSet
            ' ChannelID, NetwrkID and ConnectionTypeID are Short. Under Option Strict Off, an
            ' Integer argument narrows at run time, so passing 40000 throws OverflowException
            ' before any request is sent.
            Dim results() As Object = Me.Invoke("ExpectedCommissionReport", New Object() {FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID})
            ' Element 0 is the report DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExpectedCommissionReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Short, ByVal NetwrkID As Short, ByVal ConnectionTypeID As Short, ByVal strDealerCode As String, ByVal dealerID As Integer, ByVal EmployeeID As Integer)
            ' Forwards all eight values with Nothing as userState, so this call cannot be singled
            ' out for CancelAsync.
            Me.ExpectedCommissionReportAsync(FromDate, ToDate, ChannelID, NetwrkID, ConnectionTypeID, strDealerCode, dealerID, EmployeeID, Nothing)
        End Sub
        
    End Class
    
End Namespace
