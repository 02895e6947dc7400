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
        ''' The SOAPAction and the request and response namespaces must match the service exactly.
        ''' The service dispatches on them, so a mismatch fails every call at run time, not at
        ''' compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveSelfBill", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSelfBill(ByVal strDealerCode As String, ByVal dsChanges As System.Data.DataSet, ByVal CutOffDate As Date) As System.Data.DataSet
            ' Invoke finds this operation's metadata by the name string, so the string must match
            ' the method name, or its MessageName where one is set. The array order must match the
            ' parameter order. The DataSet is serialized with its schema, so a large change set
            ' costs bandwidth on every call.
            Dim results() As Object = Me.Invoke("SaveSelfBill", New Object() {strDealerCode, dsChanges, CutOffDate})
            ' results(0) holds the return value. If it is Nothing, CType yields Nothing rather
            ' than throwing, so callers must check before using the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes no state object, so a completion handler cannot tell which of several overlapping
        ''' calls has finished.
        ''' </summary>
        Public Overloads Sub SaveSelfBillAsync(ByVal strDealerCode As String, ByVal dsChanges As System.Data.DataSet, ByVal CutOffDate As Date)
            ' Forwarding keeps one code path. Any change to the argument list is made in the
            ' four-argument overload, and this shorthand must then pass the same values in the
            ' same order.
            Me.SaveSelfBillAsync(strDealerCode, dsChanges, CutOffDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-Nothing userState identifies this call to the completion handler and to
        ''' CancelAsync. It must differ from that of any call still pending.
        ''' </summary>
        Public Overloads Sub SaveSelfBillAsync(ByVal strDealerCode As String, ByVal dsChanges As System.Data.DataSet, ByVal CutOffDate As Date, ByVal userState As Object)
            ' The callback delegate is built on the first async call and reused by every later
            ' one.
            If (Me.SaveSelfBillOperationCompleted Is Nothing) Then
                ' AddressOf makes a new delegate each time it runs, so caching it keeps a single
                ' callback instance for the life of this proxy. That one instance is what
                ' InvokeAsync receives on each call.
                Me.SaveSelfBillOperationCompleted = AddressOf Me.OnSaveSelfBillOperationCompleted
            End If
            ' Returns at once. The completion callback is posted through the
            ' SynchronizationContext that was current when this ran, so a call started on the UI
            ' thread raises its event on the UI thread.
            Me.InvokeAsync("SaveSelfBill", New Object() {strDealerCode, dsChanges, CutOffDate}, Me.SaveSelfBillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished call, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnSaveSelfBillOperationCompleted(ByVal arg As Object)
            ' SaveSelfBillCompletedEvent is the backing field Visual Basic creates for the event.
            ' With no handler attached, the result and any error are dropped without notice.
            If (Not (Me.SaveSelfBillCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on, not thrown. Handlers must check them before
                ' reading the result.
                RaiseEvent SaveSelfBillCompleted(Me, New SaveSelfBillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the three-argument byte-array form of SaveSelfBill. The base64Binary data type
        ''' on the parameter and the return value makes each array travel as base64 text, which
        ''' grows it by a third: a 3,000-byte change set is sent as 4,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveSelfBillByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSelfBillByte(ByVal strDealerCode As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrChanges() As Byte, ByVal CutOffDate As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same name-and-order rule as SaveSelfBill. This three-argument operation has no
            ' MessageName, so its method name is the lookup key.
            Dim results() As Object = Me.Invoke("SaveSelfBillByte", New Object() {strDealerCode, arrChanges, CutOffDate})
            ' Unlike the DataSet form, no schema travels with the data. The bytes come back
            ' exactly as the service encoded them, and turning them back into usable data is the
            ' caller's task.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This shorthand starts the three-argument byte operation with no userState. Its result
        ''' arrives on SaveSelfBillByteCompleted with UserState set to Nothing.
        ''' </summary>
        Public Overloads Sub SaveSelfBillByteAsync(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date)
            Me.SaveSelfBillByteAsync(strDealerCode, arrChanges, CutOffDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged as UserState in the completed event args. Callers can
        ''' therefore tag each request, for example with the dealer code it carried, and match the
        ''' replies.
        ''' </summary>
        Public Overloads Sub SaveSelfBillByteAsync(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal userState As Object)
            ' Each operation has its own cached callback field. If two operations shared one
            ' field, completions would run the wrong On...Completed method and raise the wrong
            ' event.
            If (Me.SaveSelfBillByteOperationCompleted Is Nothing) Then
                Me.SaveSelfBillByteOperationCompleted = AddressOf Me.OnSaveSelfBillByteOperationCompleted
            End If
            ' The name string has no 1 suffix, so this reaches the three-argument operation, even
            ' though the five-argument overload shares the same .NET method name.
            Me.InvokeAsync("SaveSelfBillByte", New Object() {strDealerCode, arrChanges, CutOffDate}, Me.SaveSelfBillByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for SaveSelfBillByteAsync alone. It turns the general
        ''' InvokeCompletedEventArgs into the typed args for this operation.
        ''' </summary>
        Private Sub OnSaveSelfBillByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveSelfBillByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on whole. The byte array that the synchronous call would
                ' return is its first element.
                RaiseEvent SaveSelfBillByteCompleted(Me, New SaveSelfBillByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' On the wire this operation is SaveSelfBillByteReturnPrintData, and its result element is
        ''' SaveSelfBillByteReturnPrintDataResult. These element names, not the method name, decide
        ''' what the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveSelfBillByteReturnPrintData", RequestElementName:="SaveSelfBillByteReturnPrintData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaveSelfBillByteReturnPrintDataResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SaveSelfBillByte1")>  _
        Public Function SaveSelfBillByte(ByVal strDealerCode As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SaveSelfBillByteReturnPrintDataResult", DataType:="base64Binary")> Byte()
            ' Must use "SaveSelfBillByte1", the MessageName. "SaveSelfBillByte" would select the
            ' three-argument operation instead.
            Dim results() As Object = Me.Invoke("SaveSelfBillByte1", New Object() {strDealerCode, arrChanges, CutOffDate, CalledFromSelfBill, bInvoiceAF})
            ' The value read here is the element named SaveSelfBillByteReturnPrintDataResult in
            ' the response. It has already been decoded from base64 into bytes before CType sees
            ' it.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The 1 in the name keeps this call's completion separate. It raises
        ''' SaveSelfBillByte1Completed, so a handler on SaveSelfBillByteCompleted never sees these
        ''' results, and the reverse.
        ''' </summary>
        Public Overloads Sub SaveSelfBillByte1Async(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean)
            ' This calls the six-argument overload with no userState, so a handler on
            ' SaveSelfBillByte1Completed gets UserState Nothing.
            Me.SaveSelfBillByte1Async(strDealerCode, arrChanges, CutOffDate, CalledFromSelfBill, bInvoiceAF, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the async form of the five-argument operation. The two Booleans go to the
        ''' service exactly as passed, and nothing here checks how they combine.
        ''' </summary>
        Public Overloads Sub SaveSelfBillByte1Async(ByVal strDealerCode As String, ByVal arrChanges() As Byte, ByVal CutOffDate As Date, ByVal CalledFromSelfBill As Boolean, ByVal bInvoiceAF As Boolean, ByVal userState As Object)
            ' Its own callback field keeps completions of this operation away from
            ' OnSaveSelfBillByteOperationCompleted, which serves only the three-argument call.
            If (Me.SaveSelfBillByte1OperationCompleted Is Nothing) Then
                Me.SaveSelfBillByte1OperationCompleted = AddressOf Me.OnSaveSelfBillByte1OperationCompleted
            End If
            ' The array order must match the five parameters of the MessageName overload, with the
            ' two Booleans last.
            Me.InvokeAsync("SaveSelfBillByte1", New Object() {strDealerCode, arrChanges, CutOffDate, CalledFromSelfBill, bInvoiceAF}, Me.SaveSelfBillByte1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Each finished SaveSelfBillByte1Async call lands here, whatever its outcome. It is
        ''' forwarded only when SaveSelfBillByte1Completed has a handler attached.
        ''' </summary>
        Private Sub OnSaveSelfBillByte1OperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveSelfBillByte1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in the three-argument form, the result bytes sit in Results and reach the
                ' handler through SaveSelfBillByte1CompletedEventArgs.
                RaiseEvent SaveSelfBillByte1Completed(Me, New SaveSelfBillByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This fetches a DataSet selected by both the string dealer code and the Integer DealerId
        ''' for one cut-off date. Nothing here ties the two identifiers together; each is sent
        ''' exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillAutoContraList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillAutoContraList(ByVal strDealerCode As String, ByVal DealerId As Integer, ByVal CutOffDate As Date) As System.Data.DataSet
            ' CutOffDate is serialized as an XML dateTime, so its time part travels too, as
            ' midnight if none was set. DealerId goes as an XML int.
            Dim results() As Object = Me.Invoke("SelfBillAutoContraList", New Object() {strDealerCode, DealerId, CutOffDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand sends no userState. Results arrive through
        ''' SelfBillAutoContraListCompleted.
        ''' </summary>
        Public Overloads Sub SelfBillAutoContraListAsync(ByVal strDealerCode As String, ByVal DealerId As Integer, ByVal CutOffDate As Date)
            Me.SelfBillAutoContraListAsync(strDealerCode, DealerId, CutOffDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' This full async form takes the same three values as the synchronous call, plus a
        ''' userState that is returned untouched with the result.
        ''' </summary>
        Public Overloads Sub SelfBillAutoContraListAsync(ByVal strDealerCode As String, ByVal DealerId As Integer, ByVal CutOffDate As Date, ByVal userState As Object)
            ' The delegate is created on the first async contra-list request and reused for every
            ' later one.
            If (Me.SelfBillAutoContraListOperationCompleted Is Nothing) Then
                Me.SelfBillAutoContraListOperationCompleted = AddressOf Me.OnSelfBillAutoContraListOperationCompleted
            End If
            ' Invoke maps array slots to parameters by position. Reordering the values here
            ' without changing the signature sends DealerId and the dates under the wrong element
            ' names.
            Me.InvokeAsync("SelfBillAutoContraList", New Object() {strDealerCode, DealerId, CutOffDate}, Me.SelfBillAutoContraListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This converts each finished contra-list call into
        ''' SelfBillAutoContraListCompletedEventArgs. Without a subscriber it does nothing.
        ''' </summary>
        Private Sub OnSelfBillAutoContraListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelfBillAutoContraListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result stays inside Results, and the typed args expose it to the
                ' handler.
                RaiseEvent SelfBillAutoContraListCompleted(Me, New SelfBillAutoContraListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation returns nothing. The dealer DataSet, the site and employee numbers and
        ''' two dates all go to the service, and success shows only as the absence of an exception
        ''' from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillAutoSettle", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SelfBillAutoSettle(ByVal strDealerCode As String, ByVal Dealer As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmpID As Integer, ByVal CutOffDate As Date, ByVal AllocationDate As Date)
            ' The result array is ignored because the operation returns nothing.
            Me.Invoke("SelfBillAutoSettle", New Object() {strDealerCode, Dealer, SiteID, EmpID, CutOffDate, AllocationDate})
        End Sub
        
        ''' <summary>
        ''' Because the operation returns nothing, the completed event started by this shorthand can
        ''' report only failure, cancellation or success.
        ''' </summary>
        Public Overloads Sub SelfBillAutoSettleAsync(ByVal strDealerCode As String, ByVal Dealer As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmpID As Integer, ByVal CutOffDate As Date, ByVal AllocationDate As Date)
            Me.SelfBillAutoSettleAsync(strDealerCode, Dealer, SiteID, EmpID, CutOffDate, AllocationDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns before the service finishes. Code that needs the settled state must wait
        ''' for SelfBillAutoSettleCompleted and check Error before going on.
        ''' </summary>
        Public Overloads Sub SelfBillAutoSettleAsync(ByVal strDealerCode As String, ByVal Dealer As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmpID As Integer, ByVal CutOffDate As Date, ByVal AllocationDate As Date, ByVal userState As Object)
            ' The settle operation keeps its own cached callback, set on first use.
            If (Me.SelfBillAutoSettleOperationCompleted Is Nothing) Then
                Me.SelfBillAutoSettleOperationCompleted = AddressOf Me.OnSelfBillAutoSettleOperationCompleted
            End If
            ' SiteID, EmpID and both dates are positional. Swapping the two Date arguments
            ' compiles without complaint.
            Me.InvokeAsync("SelfBillAutoSettle", New Object() {strDealerCode, Dealer, SiteID, EmpID, CutOffDate, AllocationDate}, Me.SelfBillAutoSettleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion path differs from the others only in the event args type it builds.
        ''' </summary>
        Private Sub OnSelfBillAutoSettleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelfBillAutoSettleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, plain AsyncCompletedEventArgs is used. Handlers get
                ' only Error, Cancelled and UserState.
                RaiseEvent SelfBillAutoSettleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This asks for the export DataSet of one SelfBillID under the given dealer code. Only two
        ''' values are sent, and no date is among them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillExport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillExport(ByVal strDealerCode As String, ByVal SelfBillID As Integer) As System.Data.DataSet
            ' A SelfBillID of zero or less is sent as it is. Any rejection comes back from the
            ' service as a fault, which Invoke throws as a SoapException.
            Dim results() As Object = Me.Invoke("SelfBillExport", New Object() {strDealerCode, SelfBillID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand export request sends no userState. Its completion is raised as
        ''' SelfBillExportCompleted.
        ''' </summary>
        Public Overloads Sub SelfBillExportAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer)
            Me.SelfBillExportAsync(strDealerCode, SelfBillID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this export request when SelfBillExportCompleted fires.
        ''' </summary>
        Public Overloads Sub SelfBillExportAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal userState As Object)
            ' The callback is cached once and then shared by every SelfBillExportAsync call on
            ' this proxy.
            If (Me.SelfBillExportOperationCompleted Is Nothing) Then
                Me.SelfBillExportOperationCompleted = AddressOf Me.OnSelfBillExportOperationCompleted
            End If
            ' The name string must stay "SelfBillExport" to match the operation whose metadata the
            ' synchronous method carries.
            Me.InvokeAsync("SelfBillExport", New Object() {strDealerCode, SelfBillID}, Me.SelfBillExportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This wraps each finished export call for SelfBillExportCompleted, and only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnSelfBillExportOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelfBillExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelfBillExportCompleted(Me, New SelfBillExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AccountCodeSelect takes the dealer code last, while the self-bill operations take it
        ''' first. Mixing up the three strings still compiles and runs, but it queries with the
        ''' wrong values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountCodeSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountCodeSelect(ByVal Accountcode As String, ByVal AccountType As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' All three arguments are strings, so the order in this array is the only thing that
            ' keeps Accountcode, AccountType and strDealerCode apart.
            Dim results() As Object = Me.Invoke("AccountCodeSelect", New Object() {Accountcode, AccountType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand starts the account code query with no userState.
        ''' </summary>
        Public Overloads Sub AccountCodeSelectAsync(ByVal Accountcode As String, ByVal AccountType As String, ByVal strDealerCode As String)
            Me.AccountCodeSelectAsync(Accountcode, AccountType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async account code query. Pass a distinct userState if several queries
        ''' may be pending at once.
        ''' </summary>
        Public Overloads Sub AccountCodeSelectAsync(ByVal Accountcode As String, ByVal AccountType As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built on the first account code query and reused after that.
            If (Me.AccountCodeSelectOperationCompleted Is Nothing) Then
                Me.AccountCodeSelectOperationCompleted = AddressOf Me.OnAccountCodeSelectOperationCompleted
            End If
            Me.InvokeAsync("AccountCodeSelect", New Object() {Accountcode, AccountType, strDealerCode}, Me.AccountCodeSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This forwards finished account code queries to AccountCodeSelectCompleted, and does
        ''' nothing when no handler is attached.
        ''' </summary>
        Private Sub OnAccountCodeSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountCodeSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountCodeSelectCompleted(Me, New AccountCodeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends a DataSet of account code edits and returns a DataSet built by the service.
        ''' The DataSet comes first here and the dealer code second.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountCodeUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountCodeUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' ds is serialized during the call. Editing ds after this returns does not change what
            ' the service received.
            Dim results() As Object = Me.Invoke("AccountCodeUpdate", New Object() {ds, strDealerCode})
            ' The returned DataSet is a new instance built from the response, not ds. Callers who
            ' want the service's version must use this return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand async update passes no userState.
        ''' </summary>
        Public Overloads Sub AccountCodeUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.AccountCodeUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the async account code update. It returns at once, while ds is written into the
        ''' request.
        ''' </summary>
        Public Overloads Sub AccountCodeUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' This operation keeps its own cached callback, assigned the first time.
            If (Me.AccountCodeUpdateOperationCompleted Is Nothing) Then
                Me.AccountCodeUpdateOperationCompleted = AddressOf Me.OnAccountCodeUpdateOperationCompleted
            End If
            Me.InvokeAsync("AccountCodeUpdate", New Object() {ds, strDealerCode}, Me.AccountCodeUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises AccountCodeUpdateCompleted for each finished update, but only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnAccountCodeUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountCodeUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountCodeUpdateCompleted(Me, New AccountCodeUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes only the dealer code, so the request carries a single string and the reply is
        ''' a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountTypeSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountTypeSelect(ByVal strDealerCode As String) As System.Data.DataSet
            ' The one-element array must still be an array, because Invoke always takes the
            ' parameters as an Object array.
            Dim results() As Object = Me.Invoke("AccountTypeSelect", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This is the shorthand account type query, with no userState.
        ''' </summary>
        Public Overloads Sub AccountTypeSelectAsync(ByVal strDealerCode As String)
            Me.AccountTypeSelectAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async account type query, with a caller-chosen userState.
        ''' </summary>
        Public Overloads Sub AccountTypeSelectAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per proxy for this operation.
            If (Me.AccountTypeSelectOperationCompleted Is Nothing) Then
                Me.AccountTypeSelectOperationCompleted = AddressOf Me.OnAccountTypeSelectOperationCompleted
            End If
            Me.InvokeAsync("AccountTypeSelect", New Object() {strDealerCode}, Me.AccountTypeSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This wraps the finished account type query for AccountTypeSelectCompleted.
        ''' </summary>
        Private Sub OnAccountTypeSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountTypeSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountTypeSelectCompleted(Me, New AccountTypeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This lists adjustment categories for a dealer. Like AccountTypeSelect, it sends only the
        ''' dealer code and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListAdjustmentCategory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListAdjustmentCategory(ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name string and the SOAPAction above must name the same operation, or
            ' Invoke finds no matching metadata.
            Dim results() As Object = Me.Invoke("ListAdjustmentCategory", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand list request sends no userState.
        ''' </summary>
        Public Overloads Sub ListAdjustmentCategoryAsync(ByVal strDealerCode As String)
            Me.ListAdjustmentCategoryAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the async list request. Its completion arrives on
        ''' ListAdjustmentCategoryCompleted.
        ''' </summary>
        Public Overloads Sub ListAdjustmentCategoryAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is cached on first use, as it is for each other operation in this
            ' class.
            If (Me.ListAdjustmentCategoryOperationCompleted Is Nothing) Then
                Me.ListAdjustmentCategoryOperationCompleted = AddressOf Me.OnListAdjustmentCategoryOperationCompleted
            End If
            Me.InvokeAsync("ListAdjustmentCategory", New Object() {strDealerCode}, Me.ListAdjustmentCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This forwards finished list requests to their event when a handler is attached.
        ''' </summary>
        Private Sub OnListAdjustmentCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListAdjustmentCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListAdjustmentCategoryCompleted(Me, New ListAdjustmentCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same single-argument shape as ListAdjustmentCategory but is a separate
        ''' service operation. Swapping the two name strings would silently call the other one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListAdjustmentCategoryForMatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListAdjustmentCategoryForMatch(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the name string separates this call from ListAdjustmentCategory, because the
            ' argument array is identical.
            Dim results() As Object = Me.Invoke("ListAdjustmentCategoryForMatch", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand match-list request sends no userState.
        ''' </summary>
        Public Overloads Sub ListAdjustmentCategoryForMatchAsync(ByVal strDealerCode As String)
            Me.ListAdjustmentCategoryForMatchAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the async match-list request. Its event is
        ''' ListAdjustmentCategoryForMatchCompleted, not ListAdjustmentCategoryCompleted.
        ''' </summary>
        Public Overloads Sub ListAdjustmentCategoryForMatchAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' This field is separate from the plain list's field, so the two completions never
            ' cross.
            If (Me.ListAdjustmentCategoryForMatchOperationCompleted Is Nothing) Then
                Me.ListAdjustmentCategoryForMatchOperationCompleted = AddressOf Me.OnListAdjustmentCategoryForMatchOperationCompleted
            End If
            Me.InvokeAsync("ListAdjustmentCategoryForMatch", New Object() {strDealerCode}, Me.ListAdjustmentCategoryForMatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises the match-list event for each finished call that has a subscriber.
        ''' </summary>
        Private Sub OnListAdjustmentCategoryForMatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListAdjustmentCategoryForMatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListAdjustmentCategoryForMatchCompleted(Me, New ListAdjustmentCategoryForMatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a third single-argument operation on adjustment categories. Each of the three is
        ''' told apart only by its SOAPAction and name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AdjustmentCategorySelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustmentCategorySelect(ByVal strDealerCode As String) As System.Data.DataSet
            ' This blocks the calling thread until the service replies, so a UI thread should use
            ' the async form instead.
            Dim results() As Object = Me.Invoke("AdjustmentCategorySelect", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This shorthand select sends no userState.
        ''' </summary>
        Public Overloads Sub AdjustmentCategorySelectAsync(ByVal strDealerCode As String)
            Me.AdjustmentCategorySelectAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the async select, with a caller-chosen userState.
        ''' </summary>
        Public Overloads Sub AdjustmentCategorySelectAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first select and reused after that.
            If (Me.AdjustmentCategorySelectOperationCompleted Is Nothing) Then
                Me.AdjustmentCategorySelectOperationCompleted = AddressOf Me.OnAdjustmentCategorySelectOperationCompleted
            End If
            Me.InvokeAsync("AdjustmentCategorySelect", New Object() {strDealerCode}, Me.AdjustmentCategorySelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises AdjustmentCategorySelectCompleted, and does nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnAdjustmentCategorySelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdjustmentCategorySelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AdjustmentCategorySelectCompleted(Me, New AdjustmentCategorySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends an adjustment category change set and returns the service's DataSet. The
        ''' DataSet comes first and the dealer code second, as in AccountCodeUpdate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AdjustmentCategoryUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustmentCategoryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' This blocks until the service replies or the proxy's Timeout elapses, in which case
            ' a WebException is thrown.
            Dim results() As Object = Me.Invoke("AdjustmentCategoryUpdate", New Object() {dsChanges, strDealerCode})
            ' The DataSet returned is a fresh instance from the response. The dsChanges passed in
            ' is not updated by this call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards to the three-argument form, which does the callback setup.
        ''' </summary>
        Public Overloads Sub AdjustmentCategoryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.AdjustmentCategoryUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the async update. A distinct userState lets the handler match each reply to the
        ''' change set that produced it.
        ''' </summary>
        Public Overloads Sub AdjustmentCategoryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first update call and shared by every later one on
            ' this proxy.
            If (Me.AdjustmentCategoryUpdateOperationCompleted Is Nothing) Then
                Me.AdjustmentCategoryUpdateOperationCompleted = AddressOf Me.OnAdjustmentCategoryUpdateOperationCompleted
            End If
            ' Like the other async calls, this returns before the service has applied any change.
            Me.InvokeAsync("AdjustmentCategoryUpdate", New Object() {dsChanges, strDealerCode}, Me.AdjustmentCategoryUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
