' Client-side SOAP proxy members that forward calls to remote web methods for checking, editing
' and listing trackable numbers, validating goods-receipt file imports, and reporting on or
' updating upfront subsidy claims. Each remote operation has the same three parts. A blocking
' function packs its arguments into an object array for Invoke and casts the first result. A pair
' of Async overloads starts a non-blocking call with an optional userState. A private completion
' handler turns the framework's InvokeCompletedEventArgs into a typed Completed event. The
' per-operation completion delegate fields are shared by every async call on the same proxy
' instance and are created on first use.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberEdit", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberEdit(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Invoke serializes the array positionally against this method's parameters and its
            ' SoapDocumentMethod attribute, so the element order must match the signature exactly.
            ' A SOAP fault or a transport failure surfaces here as an exception rather than a
            ' False result.
            Dim results() As Object = Me.Invoke("TrackableNumberEdit", New Object() {dsChanges, strDealerCode})
            ' results(0) holds the deserialized return value. If the response carries no value,
            ' CType(Nothing, Boolean) yields False, so a missing result reads the same as an
            ' explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberEditAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, so completion handlers cannot tell concurrent
            ' calls of this operation apart by state.
            Me.TrackableNumberEditAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberEditAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built once and cached in a field, and later calls reuse it. It is
            ' assigned before InvokeAsync because InvokeAsync needs a non-null callback to route
            ' completion back through this class.
            If (Me.TrackableNumberEditOperationCompleted Is Nothing) Then
                Me.TrackableNumberEditOperationCompleted = AddressOf Me.OnTrackableNumberEditOperationCompleted
            End If
            ' InvokeAsync returns immediately. The callback runs later with an
            ' InvokeCompletedEventArgs, marshalled to the synchronization context captured at this
            ' call when one exists, such as a UI thread.
            Me.InvokeAsync("TrackableNumberEdit", New Object() {dsChanges, strDealerCode}, Me.TrackableNumberEditOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion object, typed as Object because of the callback
        ''' delegate's signature, and republishes it as a strongly typed event.
        ''' </summary>
        Private Sub OnTrackableNumberEditOperationCompleted(ByVal arg As Object)
            ' TrackableNumberEditCompletedEvent is the compiler-generated backing delegate of the
            ' event. It is Nothing when no handler is attached, and then the result, including any
            ' error, is silently discarded.
            If (Not (Me.TrackableNumberEditCompletedEvent) Is Nothing) Then
                ' The cast is valid because InvokeAsync always passes an InvokeCompletedEventArgs
                ' to its completion callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on together with Error, Cancelled and
                ' UserState. The typed event-args class is responsible for picking out the return
                ' value, so a failed call reaches subscribers through Error instead of as a thrown
                ' exception.
                RaiseEvent TrackableNumberEditCompleted(Me, New TrackableNumberEditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberUpdate(ByVal tItemid As Integer, ByVal tFormatID As Integer, ByVal tNo As String, ByVal tUserID As Integer, ByVal strDealerCode As String) As Boolean
            ' Five values are sent in signature order: item id, format id, the number text, user
            ' id and dealer code. Swapping two of the Integer arguments here would still compile
            ' but would send mismatched elements.
            Dim results() As Object = Me.Invoke("TrackableNumberUpdate", New Object() {tItemid, tFormatID, tNo, tUserID, strDealerCode})
            ' As with the edit call, an empty response becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberUpdateAsync(ByVal tItemid As Integer, ByVal tFormatID As Integer, ByVal tNo As String, ByVal tUserID As Integer, ByVal strDealerCode As String)
            ' Convenience overload that supplies a Nothing userState for callers that run only one
            ' update at a time.
            Me.TrackableNumberUpdateAsync(tItemid, tFormatID, tNo, tUserID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberUpdateAsync(ByVal tItemid As Integer, ByVal tFormatID As Integer, ByVal tNo As String, ByVal tUserID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Uses the same lazy, cached delegate pattern as the other operations. This field is
            ' separate from the edit delegate, so each operation keeps its own completion routing.
            If (Me.TrackableNumberUpdateOperationCompleted Is Nothing) Then
                Me.TrackableNumberUpdateOperationCompleted = AddressOf Me.OnTrackableNumberUpdateOperationCompleted
            End If
            ' The argument array must mirror the one in the blocking TrackableNumberUpdate so both
            ' paths produce the same SOAP request.
            Me.InvokeAsync("TrackableNumberUpdate", New Object() {tItemid, tFormatID, tNo, tUserID, strDealerCode}, Me.TrackableNumberUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberUpdateOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nobody is subscribed; the completed call is then not
            ' observable by any caller.
            If (Not (Me.TrackableNumberUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the server's Results, Error, Cancelled flag and caller state unchanged
                ' into the typed event arguments.
                RaiseEvent TrackableNumberUpdateCompleted(Me, New TrackableNumberUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckTrackableNumber", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckTrackableNumber(ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns a DataSet rather than a flag, so callers inspect its tables to decide
            ' whether the number and format are acceptable.
            Dim results() As Object = Me.Invoke("CheckTrackableNumber", New Object() {TrackableNo, TrackableFormatID, strDealerCode})
            ' CType(Nothing, DataSet) yields Nothing, so callers must handle a null DataSet when
            ' the service returns no element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckTrackableNumberAsync(ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String)
            ' Delegates to the four-argument overload with a Nothing userState.
            Me.CheckTrackableNumberAsync(TrackableNo, TrackableFormatID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckTrackableNumberAsync(ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance, and subsequent async check calls
            ' share it.
            If (Me.CheckTrackableNumberOperationCompleted Is Nothing) Then
                Me.CheckTrackableNumberOperationCompleted = AddressOf Me.OnCheckTrackableNumberOperationCompleted
            End If
            ' The operation name passed to InvokeAsync must match the name used by the blocking
            ' call so both resolve to the same SOAP action and serialization rules.
            Me.InvokeAsync("CheckTrackableNumber", New Object() {TrackableNo, TrackableFormatID, strDealerCode}, Me.CheckTrackableNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckTrackableNumberOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to CheckTrackableNumberCompleted, the resulting DataSet
            ' is dropped.
            If (Not (Me.CheckTrackableNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckTrackableNumberCompleted(Me, New CheckTrackableNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IsTrackableNumberExist", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsTrackableNumberExist(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As String
            ' Sends the number and dealer code, and the service answers with a string instead of a
            ' Boolean, so meaning lives in the text returned.
            Dim results() As Object = Me.Invoke("IsTrackableNumberExist", New Object() {sTrackableNumber, strDealerCode})
            ' A missing response element yields Nothing, not an empty string, so callers comparing
            ' the result should allow for both.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsTrackableNumberExistAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String)
            ' Overload without userState; it passes Nothing on.
            Me.IsTrackableNumberExistAsync(sTrackableNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsTrackableNumberExistAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the completion delegate on first use, following the same pattern as the other
            ' operations.
            If (Me.IsTrackableNumberExistOperationCompleted Is Nothing) Then
                Me.IsTrackableNumberExistOperationCompleted = AddressOf Me.OnIsTrackableNumberExistOperationCompleted
            End If
            ' Starts the existence check without blocking; the string result arrives through
            ' IsTrackableNumberExistCompleted.
            Me.InvokeAsync("IsTrackableNumberExist", New Object() {sTrackableNumber, strDealerCode}, Me.IsTrackableNumberExistOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsTrackableNumberExistOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsTrackableNumberExistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments wrap the raw Results array, whose first element is the string
                ' answer.
                RaiseEvent IsTrackableNumberExistCompleted(Me, New IsTrackableNumberExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRNFileIm" & _
            "port", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberValidationForGRNFileImport(ByVal dstrackableDetails As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DataSet is serialized into the SOAP body, so request size grows with the
            ' number of rows being validated.
            Dim results() As Object = Me.Invoke("TrackableNumberValidationForGRNFileImport", New Object() {dstrackableDetails, strDealerCode})
            ' Returns the validated DataSet as deserialized from the response, or Nothing if none
            ' came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNFileImportAsync(ByVal dstrackableDetails As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the full async overload.
            Me.TrackableNumberValidationForGRNFileImportAsync(dstrackableDetails, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNFileImportAsync(ByVal dstrackableDetails As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate shared by all async calls of this
            ' DataSet-based validation.
            If (Me.TrackableNumberValidationForGRNFileImportOperationCompleted Is Nothing) Then
                Me.TrackableNumberValidationForGRNFileImportOperationCompleted = AddressOf Me.OnTrackableNumberValidationForGRNFileImportOperationCompleted
            End If
            ' Uses the plain operation name, which selects the DataSet overload rather than the
            ' byte-array variant.
            Me.InvokeAsync("TrackableNumberValidationForGRNFileImport", New Object() {dstrackableDetails, strDealerCode}, Me.TrackableNumberValidationForGRNFileImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberValidationForGRNFileImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableNumberValidationForGRNFileImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event only when a handler exists; otherwise the validation
                ' result is lost.
                RaiseEvent TrackableNumberValidationForGRNFileImportCompleted(Me, New TrackableNumberValidationForGRNFileImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRNFileIm" & _
            "port01", RequestElementName:="TrackableNumberValidationForGRNFileImport01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableNumberValidationForGRNFileImport01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethod([MessageName]:="TrackableNumberValidationForGRNFileImport1")>  _
        Public Function TrackableNumberValidationForGRNFileImport(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Byds() As Byte, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableNumberValidationForGRNFileImport01Result", DataType:="base64Binary")> Byte()
            ' The method name "TrackableNumberValidationForGRNFileImport1" matches the WebMethod
            ' MessageName, not the VB name. That is how Invoke tells this byte-array overload
            ' apart from the DataSet overload that shares its VB name. On the wire the request
            ' element is TrackableNumberValidationForGRNFileImport01 and the bytes travel as
            ' base64.
            Dim results() As Object = Me.Invoke("TrackableNumberValidationForGRNFileImport1", New Object() {Byds, strDealerCode})
            ' The response element TrackableNumberValidationForGRNFileImport01Result is
            ' base64-decoded into a byte array. Callers must apply the same encoding of the
            ' dataset that the service expects.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNFileImport1Async(ByVal Byds() As Byte, ByVal strDealerCode As String)
            ' The async method carries the "1" suffix so its name does not collide with the
            ' DataSet variant's async overloads.
            Me.TrackableNumberValidationForGRNFileImport1Async(Byds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNFileImport1Async(ByVal Byds() As Byte, ByVal strDealerCode As String, ByVal userState As Object)
            ' This delegate field is distinct from the DataSet variant's field, so completions of
            ' the two overloads never share a handler.
            If (Me.TrackableNumberValidationForGRNFileImport1OperationCompleted Is Nothing) Then
                Me.TrackableNumberValidationForGRNFileImport1OperationCompleted = AddressOf Me.OnTrackableNumberValidationForGRNFileImport1OperationCompleted
            End If
            ' Passes the MessageName-based operation name, so the async path uses the same
            ' byte-array serialization as the blocking call.
            Me.InvokeAsync("TrackableNumberValidationForGRNFileImport1", New Object() {Byds, strDealerCode}, Me.TrackableNumberValidationForGRNFileImport1OperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberValidationForGRNFileImport1OperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableNumberValidationForGRNFileImport1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TrackableNumberValidationForGRNFileImport1Completed, whose Results hold
                ' the returned byte array.
                RaiseEvent TrackableNumberValidationForGRNFileImport1Completed(Me, New TrackableNumberValidationForGRNFileImport1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRNFileIm" & _
            "portWithSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberValidationForGRNFileImportWithSave(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Byds() As Byte, ByVal EmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal workSatationID As Integer, ByVal TaxRate As Integer, ByVal TaxGroupID As Integer, ByVal TaxCode As String, ByVal SecondGenTrackableAllow As Boolean, ByVal OverReceive As Boolean, ByVal PurchesOrderID As Integer, ByRef strErrorString As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' strErrorString is ByRef and travels both ways. Its current value is sent as the
            ' eleventh element, and the server's value comes back as an extra output. Integer
            ' flags and ids must stay in this exact order because several adjacent Integer
            ' parameters would still compile if swapped.
            Dim results() As Object = Me.Invoke("TrackableNumberValidationForGRNFileImportWithSave", New Object() {Byds, EmployeeID, LogedInSiteID, workSatationID, TaxRate, TaxGroupID, TaxCode, SecondGenTrackableAllow, OverReceive, PurchesOrderID, strErrorString, strDealerCode})
            ' Output parameters follow the return value in the Results array, so index 1 is the
            ' updated error string. For example, a server reply of (bytes, "duplicate") sets
            ' strErrorString to "duplicate" and returns the bytes.
            strErrorString = CType(results(1),String)
            ' The return value is read after the ByRef output is copied back, so the caller sees
            ' the error text even when the byte result is Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNFileImportWithSaveAsync(ByVal Byds() As Byte, ByVal EmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal workSatationID As Integer, ByVal TaxRate As Integer, ByVal TaxGroupID As Integer, ByVal TaxCode As String, ByVal SecondGenTrackableAllow As Boolean, ByVal OverReceive As Boolean, ByVal PurchesOrderID As Integer, ByVal strErrorString As String, ByVal strDealerCode As String)
            ' In the async overloads strErrorString is ByVal. The server's error text reaches the
            ' caller only through the completion event's Results, not through this argument.
            Me.TrackableNumberValidationForGRNFileImportWithSaveAsync(Byds, EmployeeID, LogedInSiteID, workSatationID, TaxRate, TaxGroupID, TaxCode, SecondGenTrackableAllow, OverReceive, PurchesOrderID, strErrorString, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNFileImportWithSaveAsync(ByVal Byds() As Byte, ByVal EmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal workSatationID As Integer, ByVal TaxRate As Integer, ByVal TaxGroupID As Integer, ByVal TaxCode As String, ByVal SecondGenTrackableAllow As Boolean, ByVal OverReceive As Boolean, ByVal PurchesOrderID As Integer, ByVal strErrorString As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once and reuses it for every later async
            ' save-and-validate call.
            If (Me.TrackableNumberValidationForGRNFileImportWithSaveOperationCompleted Is Nothing) Then
                Me.TrackableNumberValidationForGRNFileImportWithSaveOperationCompleted = AddressOf Me.OnTrackableNumberValidationForGRNFileImportWithSaveOperationCompleted
            End If
            ' The argument array mirrors the blocking call element for element, including the
            ' error string sent as input.
            Me.InvokeAsync("TrackableNumberValidationForGRNFileImportWithSave", New Object() {Byds, EmployeeID, LogedInSiteID, workSatationID, TaxRate, TaxGroupID, TaxCode, SecondGenTrackableAllow, OverReceive, PurchesOrderID, strErrorString, strDealerCode}, Me.TrackableNumberValidationForGRNFileImportWithSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberValidationForGRNFileImportWithSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, both the returned bytes and the error string in Results are
            ' discarded.
            If (Not (Me.TrackableNumberValidationForGRNFileImportWithSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries index 0 as the byte array and index 1 as the error string,
                ' matching the blocking call's layout.
                RaiseEvent TrackableNumberValidationForGRNFileImportWithSaveCompleted(Me, New TrackableNumberValidationForGRNFileImportWithSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberValidationForGRN", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberValidationForGRN(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As String
            ' Validates a single number for the dealer and returns text rather than a flag.
            Dim results() As Object = Me.Invoke("TrackableNumberValidationForGRN", New Object() {sTrackableNumber, strDealerCode})
            ' A missing response yields Nothing through CType, so callers should not assume a
            ' non-null string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String)
            ' Passes a Nothing userState to the full async overload.
            Me.TrackableNumberValidationForGRNAsync(sTrackableNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableNumberValidationForGRNAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate shared by all async GRN validations on this
            ' proxy.
            If (Me.TrackableNumberValidationForGRNOperationCompleted Is Nothing) Then
                Me.TrackableNumberValidationForGRNOperationCompleted = AddressOf Me.OnTrackableNumberValidationForGRNOperationCompleted
            End If
            ' The result string is delivered later through
            ' TrackableNumberValidationForGRNCompleted.
            Me.InvokeAsync("TrackableNumberValidationForGRN", New Object() {sTrackableNumber, strDealerCode}, Me.TrackableNumberValidationForGRNOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberValidationForGRNOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableNumberValidationForGRNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework completion data into the typed event arguments, including
                ' any error instead of throwing it.
                RaiseEvent TrackableNumberValidationForGRNCompleted(Me, New TrackableNumberValidationForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListTrackableNumberForSaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListTrackableNumberForSaleOrder(ByVal SaleOrderID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The sale order id and its detail id together select which numbers are listed, and
            ' they must be sent in this order.
            Dim results() As Object = Me.Invoke("ListTrackableNumberForSaleOrder", New Object() {SaleOrderID, SaleOrderDetailID, strDealerCode})
            ' Returns Nothing when the service sends no DataSet element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListTrackableNumberForSaleOrderAsync(ByVal SaleOrderID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String)
            ' Convenience overload with no caller state.
            Me.ListTrackableNumberForSaleOrderAsync(SaleOrderID, SaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListTrackableNumberForSaleOrderAsync(ByVal SaleOrderID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Uses the same lazy delegate initialization as the other operations.
            If (Me.ListTrackableNumberForSaleOrderOperationCompleted Is Nothing) Then
                Me.ListTrackableNumberForSaleOrderOperationCompleted = AddressOf Me.OnListTrackableNumberForSaleOrderOperationCompleted
            End If
            ' Starts the listing without blocking; the DataSet arrives through
            ' ListTrackableNumberForSaleOrderCompleted.
            Me.InvokeAsync("ListTrackableNumberForSaleOrder", New Object() {SaleOrderID, SaleOrderDetailID, strDealerCode}, Me.ListTrackableNumberForSaleOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnListTrackableNumberForSaleOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListTrackableNumberForSaleOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array, whose first element is
                ' the DataSet.
                RaiseEvent ListTrackableNumberForSaleOrderCompleted(Me, New ListTrackableNumberForSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpfrontSubsidyClaimReportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpfrontSubsidyClaimReportList(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven filters are sent positionally: status, date range, department, product
            ' category, service provider and dealer code. Date values are serialized as
            ' xs:dateTime, so DateFrom and DateTo keep their time portion on the wire.
            Dim results() As Object = Me.Invoke("UpfrontSubsidyClaimReportList", New Object() {Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode})
            ' The report rows come back as a DataSet, or Nothing if the response has no result
            ' element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpfrontSubsidyClaimReportListAsync(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the full async overload.
            Me.UpfrontSubsidyClaimReportListAsync(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpfrontSubsidyClaimReportListAsync(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates and caches the delegate that routes completion to
            ' OnUpfrontSubsidyClaimReportListOperationCompleted.
            If (Me.UpfrontSubsidyClaimReportListOperationCompleted Is Nothing) Then
                Me.UpfrontSubsidyClaimReportListOperationCompleted = AddressOf Me.OnUpfrontSubsidyClaimReportListOperationCompleted
            End If
            ' Shares its parameter order with UpfrontSubsidyClaimReportUpdate, so the same filter
            ' values can be passed to list and then update the matching claims.
            Me.InvokeAsync("UpfrontSubsidyClaimReportList", New Object() {Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode}, Me.UpfrontSubsidyClaimReportListOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpfrontSubsidyClaimReportListOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpfrontSubsidyClaimReportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; otherwise the listed report is
                ' discarded.
                RaiseEvent UpfrontSubsidyClaimReportListCompleted(Me, New UpfrontSubsidyClaimReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpfrontSubsidyClaimReportUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpfrontSubsidyClaimReportUpdate(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As Boolean
            ' Takes exactly the same filter arguments as the list call and applies the update on
            ' the server to whatever those filters select. Passing the same values used for
            ' listing keeps the update aligned with the rows the user saw.
            Dim results() As Object = Me.Invoke("UpfrontSubsidyClaimReportUpdate", New Object() {Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode})
            ' A missing return element converts to False, which is indistinguishable from an
            ' explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpfrontSubsidyClaimReportUpdateAsync(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards to the full overload with a Nothing userState.
            Me.UpfrontSubsidyClaimReportUpdateAsync(Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpfrontSubsidyClaimReportUpdateAsync(ByVal Status As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate points at
            ' OnUpfrontSubsidyClaimReportUpdateOperationCompleted and is created only on the first
            ' async update.
            If (Me.UpfrontSubsidyClaimReportUpdateOperationCompleted Is Nothing) Then
                Me.UpfrontSubsidyClaimReportUpdateOperationCompleted = AddressOf Me.OnUpfrontSubsidyClaimReportUpdateOperationCompleted
            End If
            ' The call returns immediately; its Boolean outcome is available only through the
            ' completion callback set up above.
            Me.InvokeAsync("UpfrontSubsidyClaimReportUpdate", New Object() {Status, DateFrom, DateTo, DepartmentID, ProductCategoryID, ServiceProviderID, strDealerCode}, Me.UpfrontSubsidyClaimReportUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
